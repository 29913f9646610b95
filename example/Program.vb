''' <summary>
''' Does the larger program's part: opens the unit's configuration window, then the settings of one
''' analogue channel, and writes how each dialog was closed.
''' </summary>
Module Program

    <STAThread>
    Sub Main()
        Using frm As New frmIMxM()
            Console.WriteLine("frmIMxM: " & frm.ShowDialog().ToString())
        End Using
        Using frm As New frmIMxMAnaChannel()
            Console.WriteLine("frmIMxMAnaChannel: " & frm.ShowDialog().ToString())
        End Using
    End Sub

End Module
