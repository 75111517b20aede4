''' <summary>
''' The LamiControl update form. Only the name of this build is used: cmdConnect_Click compares
''' it with the first 17 characters of the server's VersionNew.txt.
''' </summary>
Public Class Form6_LC
    Inherits System.Windows.Forms.Form

    Public Const sActFilename As String = "LamiControl_v1.42"
End Class
