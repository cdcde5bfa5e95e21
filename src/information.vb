' Dialog that closes reporting OK or Cancel through DialogResult; its link label passes a fixed
' web address to Process.Start.
Imports System
Imports System.Windows.Forms

Public Class information

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Set before Close so that ShowDialog returns OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    'キャンセルボタンがクリックされた場合は、何もせずフォームを閉じます
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub iztechlinklbl_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles iztechlinklbl.LinkClicked
        ' Runs on each click, and the event's link details are ignored.
        System.Diagnostics.Process.Start("http://www.alrorel.jp")
    End Sub
End Class
