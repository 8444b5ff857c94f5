<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub FormOpensWithTitleHomeHeaderAndHomeText()
        Using form As New FrmMain()
            form.Show()
            ' Processes pending window messages once after Show, so the texts checked below are
            ' read after the form has handled them.
            Application.DoEvents()
            Assert.Equal("MyFramePanel .NET - VB Sample - (c) componentvendor.example", form.Text)
            Assert.Equal("What is My Frame Panel ?", form.pnlHome.Header.Text)
            Assert.StartsWith("This sample shows a framed panel", form.Label26.Text)
        End Using
    End Sub

End Class
