''' <summary>
''' Checks the window as it first opens, with a Bench given no script: the first four model choices
''' are shown and enabled, the last four are hidden, Next and Quit are visible, and the browser
''' shows StartApp0.htm.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub OpensOnModelSelection()
        Using Bench As New Bench(Nothing)
            Dim f As Form1 = Bench.Form
            For Each Offered As RadioButton In {f.btnRadioModel1, f.btnRadioModel2, f.btnRadioModel3, f.btnRadioModel4}
                Assert.True(Offered.Visible And Offered.Enabled)
            Next
            For Each Hidden As RadioButton In {f.btnRadioModel5, f.btnRadioModel6, f.btnRadioModel7, f.btnRadioModel8}
                Assert.False(Hidden.Visible)
            Next
            Assert.True(f.btnStartApp_Next.Visible And f.btnStartApp_Quit.Visible)
            Assert.EndsWith("StartApp0.htm", f.webBrowser.Text)
        End Using
    End Sub
End Class
