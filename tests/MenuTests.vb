''' <summary>
''' Tests the three menu items: exit, the settings dialog and the version box. The two items that
''' open modal windows are driven through ClickWithModal, which finds the window while it blocks
''' PerformClick. The settings test puts the changed value back afterwards.
''' </summary>
Public Class MenuTests

    ''' <summary>Clicks the item; while its modal window is open, hands that window to whileOpen, which closes it.</summary>
    Private Shared Sub ClickWithModal(ByVal form As TELVELIX.N4Main, ByVal item As ToolStripMenuItem, ByVal whileOpen As Action(Of Form))
        Dim seen As Form = Nothing
        ' PerformClick does not return until the modal window closes. A forms Timer still ticks
        ' inside the modal message loop, so its handler finds the window and runs whileOpen, which
        ' must close it for the click to return.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       ' Any visible form other than the main window counts as the
                                       ' modal one.
                                       seen = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form AndAlso f.Visible)
                                       If seen IsNot Nothing Then
                                           timer.Stop()
                                           whileOpen(seen)
                                       End If
                                   End Sub
            timer.Start()
            item.PerformClick()
        End Using
        ' This fails if the item opened no window.
        Assert.NotNull(seen)
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheWindow()
        TestDb.Create("1234")
        Dim form As New TELVELIX.N4Main
        form.Show()
        form.TSMI_END.PerformClick()
        ' Close on a shown, non-modal form disposes it.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Settings_EditsMySettings_AndTheBoxesTakeTheNewValues()
        TestDb.Create("1234")
        Dim settings As TELVELIX.My.MySettings = TELVELIX.My.MySettings.Default
        Dim before As String = settings.Setting1
        Try
            Using form As New TELVELIX.N4Main
                form.Show()
                ClickWithModal(form, form.TSMI_SETTING,
                               Sub(dialog)
                                   ' The grid edits the shared settings object itself.
                                   Assert.Same(settings, dialog.Controls.OfType(Of PropertyGrid)().Single().SelectedObject)
                                   settings.Setting1 = "7"
                                   dialog.Close()
                               End Sub)
                Assert.Equal("7", form.TextBox1.Text)
                Assert.Equal(settings.Setting8, form.ToolStripTextBox1.Text)
            End Using
        Finally
            ' Settings are a shared default instance, so the old value is put back even if an
            ' assertion fails.
            settings.Setting1 = before
        End Try
    End Sub

    <Fact>
    Public Sub Version_ShowsTheTitleAndTheVersion()
        TestDb.Create("1234")
        Using form As New TELVELIX.N4Main
            form.Show()
            Dim shown As String = ""
            ClickWithModal(form, form.バージョン情報ToolStripMenuItem,
                           Sub(box)
                               'Mono's message box draws its text itself and keeps it in a field
                               shown = box.Text & " " & String.Join(" ", box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(box))))
                               box.Close()
                           End Sub)
            Assert.Contains(form.Text, shown)
            Assert.Contains(GetType(TELVELIX.N4Main).Assembly.GetName().Version.ToString(), shown)
        End Using
    End Sub

End Class
