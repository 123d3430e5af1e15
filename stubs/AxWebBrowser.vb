' Stand-in for AxSHDocVw.AxWebBrowser, Internet Explorer's ActiveX control, which needs COM and is
' not to be had here. It has only the members the form uses, and it shows in the help pane which
' page was asked for, and that page's text where the file exists.
Namespace AxSHDocVw
    Public Class AxWebBrowser
        Inherits System.Windows.Forms.TextBox
        Implements System.ComponentModel.ISupportInitialize

        Public OcxState As System.Windows.Forms.AxHost.State
        Public ContainingControl As System.Windows.Forms.ContainerControl

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub

        Public Sub Navigate(ByVal URL As String)
            Text = URL
            If IO.File.Exists(URL) Then Text = Text & vbCrLf & vbCrLf & IO.File.ReadAllText(URL)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
