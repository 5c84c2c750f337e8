''' <summary>
''' An about dialog form: its button closes it, and its link label opens a fixed web address.
''' </summary>
Public Class About

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Form Control"

    Private Sub BtnAClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAClose.Click

        '---close form---'     
        Close()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' The address goes to the system shell, which opens the default browser, whatever link was
        ' clicked.
        System.Diagnostics.Process.Start("http://author-home.example/")

    End Sub

#End Region

End Class
