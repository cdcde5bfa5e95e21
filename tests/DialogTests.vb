Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Checks that each dialog closes with the DialogResult of the button pressed, by showing it
''' modally and clicking that button from its Shown handler; each button gets a fresh dialog.
''' </summary>
Public Class DialogTests

    ' Shows the dialog modally and clicks its own button once it is on screen.
    Private Shared Function ShowAndClick(ByVal dialog As Form, ByVal buttonName As String) As DialogResult
        ' Shown fires once the form is on screen, so the click runs inside the modal loop and
        ' ShowDialog returns that button's result; Find searches nested controls, and the (0)
        ' index throws if no control has that name.
        AddHandler dialog.Shown, Sub() CType(dialog.Controls.Find(buttonName, True)(0), Button).PerformClick()
        Return dialog.ShowDialog()
    End Function

    <Fact>
    Public Sub InformationReturnsTheResultOfTheButtonClicked()
        Using dialog As New fxrateclipboard.information()
            Assert.Equal(DialogResult.OK, ShowAndClick(dialog, "OK_Button"))
        End Using
        Using dialog As New fxrateclipboard.information()
            Assert.Equal(DialogResult.Cancel, ShowAndClick(dialog, "Cancel_Button"))
        End Using
    End Sub

    <Fact>
    Public Sub ManualLoadsItsTextsAndReturnsTheResultOfTheButtonClicked()
        Using dialog As New fxrateclipboard.manual()
            ' These checks run before ShowDialog, so both label texts must already be set when the
            ' dialog is constructed.
            Assert.NotEmpty(dialog.Controls.Find("manuallbl1", True)(0).Text)
            Assert.NotEmpty(dialog.Controls.Find("Label5", True)(0).Text)
            Assert.Equal(DialogResult.OK, ShowAndClick(dialog, "OK_Button"))
        End Using
        Using dialog As New fxrateclipboard.manual()
            Assert.Equal(DialogResult.Cancel, ShowAndClick(dialog, "Cancel_Button"))
        End Using
    End Sub
End Class
