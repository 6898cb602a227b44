''' <summary>
''' Holds fixed product constants, plus shared Version and Password fields that start empty and can
''' be set at run time.
''' </summary>
Public Class VersionInfo
#Region "Prodcuts"

    Public Const Serial As String = ""
    Public Const Software As String = "Recalc"
    Public Const Username As String = "DEMOUSER"
    Public Shared Version As String = ""
    Public Shared Password As String = ""

#End Region
End Class
