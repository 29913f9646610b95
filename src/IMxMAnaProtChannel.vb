''' <summary>
''' The protection settings of one analogue channel, held by frmIMxMAnaChannel. The larger program
''' that fills the dialog owns their contents; no line here reads or writes a member of it.
''' </summary>
Public Class IMxMAnaProtChannel
End Class
