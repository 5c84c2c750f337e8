Imports System.IO
Imports System.Reflection

' The forms are shown for real (under Xvfb); Windows Forms timers answer the modal windows,
' since their ticks run inside a modal loop too.
Public Class FormsTests

    Private Shared ReadOnly ImportBoxes As String() = {"txtBoxImport", "txtBoxImport2", "txtBoxImport3"}

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ' Runs act once, on the UI thread, when an open and visible form matches.
    Private Shared Sub OnceShown(match As Func(Of Form, Boolean), act As Action(Of Form))
        Dim tick As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler tick.Tick, Sub()
                                  Dim shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso match(f))
                                  If shown Is Nothing Then Return
                                  tick.Stop()
                                  act(shown)
                              End Sub
        tick.Start()
    End Sub

    <Fact>
    Public Sub StartShowsTheAboutBoxThenRunsTheConfigurationWindowUntilExit()
        ' Which windows are up as each is answered: the About box alone, then the configuration window alone.
        Dim seen As New List(Of String)
        Dim answer = Sub(form As Form, button As String)
                         seen.Add(String.Join(",", Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Select(Function(f) f.Name)))
                         Find(Of Button)(form, button).PerformClick()
                     End Sub
        OnceShown(Function(f) TypeOf f Is Timer.About, Sub(f) answer(f, "BtnAClose"))
        OnceShown(Function(f) TypeOf f Is Timer.config, Sub(f) answer(f, "btnExit"))
        Timer.Program.Main()
        Assert.Equal({"About", "config"}, seen)
    End Sub

    <Theory>
    <InlineData(GetType(Timer.About), "BtnAClose")>
    <InlineData(GetType(Timer.config), "btnExit")>
    Public Sub AboutCloseAndConfigurationExitCloseTheirWindow(formType As Type, button As String)
        Using form = CType(Activator.CreateInstance(formType), Form)
            form.Show()
            Find(Of Button)(form, button).PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub EachBrowseButtonPutsTheChosenWaveIntoItsOwnBoxAndCancelKeepsIt()
        ' A name that ends in a space shows that the chosen path is trimmed. The folder is kept:
        ' Mono's dialog opens next time in the folder it last used.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "timer-tests")).FullName
        Dim chosen = Path.Combine(folder, "chime.wav")
        File.WriteAllText(chosen & " ", "")
        Using form As New Timer.config()
            form.Show()
            Find(Of TabControl)(form, "TabControl1").SelectedTab = Find(Of TabPage)(form, "TabPage2")
            Dim odialog = CType(GetType(Timer.config).GetField("odialog", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), OpenFileDialog)
            ' Or else the dialog opens where the user last left it, maybe in a folder since deleted.
            odialog.InitialDirectory = folder
            Dim buttons = {"btnBrowseImport", "btnBrowseImport2", "btnBrowseImport3"}
            For Each accept In {True, False}
                ' Cancelling starts from empty boxes, while the dialog still holds the last chosen file.
                If Not accept Then Array.ForEach(ImportBoxes, Sub(box) Find(Of TextBox)(form, box).Text = "")
                For i = 0 To 2
                    Dim asked = ""
                    OnceShown(Function(f) f.Modal, Sub(dialog)
                                                       asked = odialog.Filter & " / " & odialog.Title
                                                       If accept Then
                                                           dialog.ActiveControl.Text = chosen & " "
                                                           CType(dialog.AcceptButton, Button).PerformClick()
                                                       Else
                                                           CType(dialog.CancelButton, Button).PerformClick()
                                                       End If
                                                   End Sub)
                    Find(Of Button)(form, buttons(i)).PerformClick()
                    Assert.Equal("Wave Files|*.wav / Select a Wave File to Play", asked)
                    ' Accepting fills boxes 0..i in turn; cancelling changes none.
                    For j = 0 To 2
                        Assert.Equal(If(accept AndAlso j <= i, chosen, ""), Find(Of TextBox)(form, ImportBoxes(j)).Text)
                    Next
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ResetDefaultsEmptiesTheImportBoxesAndLeavesTheSoundCheckboxes()
        Using form As New Timer.config()
            form.Show()
            Find(Of TabControl)(form, "TabControl1").SelectedTab = Find(Of TabPage)(form, "TabPage2")
            Find(Of CheckBox)(form, "MinuteCheckbox").Checked = False
            For Each box In ImportBoxes
                Find(Of TextBox)(form, box).Text = "/sounds/old.wav"
            Next
            Find(Of Button)(form, "btnDefaults").PerformClick()
            For Each box In ImportBoxes
                Assert.Equal("", Find(Of TextBox)(form, box).Text)
            Next
            Assert.False(Find(Of CheckBox)(form, "MinuteCheckbox").Checked)
            Assert.True(Find(Of CheckBox)(form, "CountdownCheckbox").Checked)
            Assert.True(Find(Of CheckBox)(form, "TimeDoneCheckbox").Checked)
        End Using
    End Sub

End Class
