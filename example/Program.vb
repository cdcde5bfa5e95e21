Imports System
Imports System.Windows.Forms

' Does the host program's part: shows the two dialogs modally and writes what each returned.
Module Program

    <STAThread()>
    Sub Main()
        Using dialog As New fxrateclipboard.information()
            Console.WriteLine(dialog.ShowDialog().ToString())
        End Using
        Using dialog As New fxrateclipboard.manual()
            Console.WriteLine(dialog.ShowDialog().ToString())
        End Using
    End Sub
End Module
