''' <summary>
''' The type of frmMain's _tabPageManager field. Nothing in the program calls a member of it yet,
''' so it holds none.
''' </summary>
Public Class TabPageManager
End Class
