' Form for choosing up to three wave file paths, each shown in its own text box, with buttons to
' clear all three paths or close the form. The three browse handlers share one file dialog and
' differ only in which text box receives the chosen path.
Partial Public Class config
    Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

    ''' <summary>
    ''' A single dialog instance serves all three browse buttons, so each handler sets Filter and
    ''' Title again before showing it.
    ''' </summary>
    Private odialog As New OpenFileDialog()

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Close form
        Close()
    End Sub

    Private Sub btnBrowseImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseImport.Click
        ' Browse dir of sounds
        odialog.Filter = "Wave Files|*.wav"
        odialog.Title = "Select a Wave File to Play"

        ' Cancelling the dialog leaves the text box as it was, keeping any earlier path.
        If odialog.ShowDialog() = DialogResult.OK Then
            If odialog.FileName <> "" Then
                ' Trim strips leading and trailing spaces, so the box holds only the path.
                txtBoxImport.Text = Trim(odialog.FileName)
            End If
        End If
    End Sub

    Private Sub btnBrowseImport2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseImport2.Click
        ' Browse dir of sounds
        odialog.Filter = "Wave Files|*.wav"
        odialog.Title = "Select a Wave File to Play"

        If odialog.ShowDialog() = DialogResult.OK Then
            If odialog.FileName <> "" Then
                ' Same flow as the first browse button, but this one fills the second box.
                txtBoxImport2.Text = Trim(odialog.FileName)
            End If
        End If
    End Sub

    Private Sub btnBrowseImport3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseImport3.Click
        ' Browse dir of sounds
        odialog.Filter = "Wave Files|*.wav"
        odialog.Title = "Select a Wave File to Play"

        If odialog.ShowDialog() = DialogResult.OK Then
            If odialog.FileName <> "" Then
                ' Same flow again, this time filling the third box.
                txtBoxImport3.Text = Trim(odialog.FileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empties all three path boxes and resets nothing else on the form.
    ''' </summary>
    Private Sub btnDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaults.Click
        txtBoxImport.Text = ""
        txtBoxImport2.Text = ""
        txtBoxImport3.Text = ""
    End Sub
End Class
