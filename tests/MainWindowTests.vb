' Builds the main window the way the program's start does (MyApplication.OnCreateMainForm) and
' checks what a broken start, resource or designer would break.
Public Class MainWindowTests

    <Fact>
    Public Sub StartFormOpensWithIconTabsAndSincronismo()
        Dim appType = GetType(WAVlibDiagE1.Form1).Assembly.GetType("WAVlibDiagE1.My.MyApplication")
        Dim app = Activator.CreateInstance(appType, True)
        ' OnCreateMainForm and MainForm are not public, so NonPublic is needed to reach them;
        ' Public is added for MainForm.
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' This call assigns MainForm, which the next line reads back.
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form = CType(appType.GetProperty("MainForm", flags Or BindingFlags.Public).GetValue(app), Form)

        ' Using disposes the form even when an assertion fails.
        Using form
            Assert.IsType(Of WAVlibDiagE1.Form1)(form)
            Assert.Equal("Programa de teste para placas E1 -- Zaltanex", form.Text)
            ' A 16-pixel width shows the icon resource was loaded.
            Assert.Equal(16, form.Icon.Width)
            form.Show()

            ' Find with False searches only direct children, so the tab control must sit on the
            ' form itself.
            Dim tabs = CType(form.Controls.Find("tbPrincipal", False)(0), TabControl)
            Assert.Equal({"Inicialização", "Configurações"}, From page As TabPage In tabs.TabPages Select page.Text)
            ' Index 1 is the second page, Configurações.
            tabs.SelectedIndex = 1
            Assert.Equal("TabPage2", tabs.SelectedTab.Name)

            Dim sincronismo = CType(tabs.SelectedTab.Controls.Find("gbSincronismo", False)(0), GroupBox)
            ' Sorting by Text keeps the check independent of control order, and " (off)" marks
            ' disabled buttons, so only Linha 3 and Linha 4 may be disabled.
            Dim choices = From choice In sincronismo.Controls.OfType(Of RadioButton)() Order By choice.Text
                          Select choice.Text & If(choice.Enabled, "", " (off)")
            Assert.Equal({"Interno", "Linha 1", "Linha 2", "Linha 3 (off)", "Linha 4 (off)"}, choices)

            Dim crc4 = CType(sincronismo.Controls.Find("ckHabilitaCRC4", False)(0), CheckBox)
            crc4.Checked = True
            Assert.True(crc4.Checked)
        End Using
    End Sub

End Class
