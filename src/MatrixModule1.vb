''' <summary>
''' What the forms share: the chosen language, the trial lock, the connection to the program's data
''' and the program's settings.
''' </summary>
Module MatrixModule1
    ' The language code ("" for English); FrmActivation sets it from the saved choice at start.
    Public language As String = ""
    Public parameterLanguage As String
    ' The help-page folder name of the language (see PrincipleMovieForm and frmMain).
    Public _language As String
    Public [lock] As Boolean
    Public oledbstr As String
    Public oledbConn As New OleDb.OleDbConnection With {.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\Matrix.sql"}

    ' A setting that was never saved reads "".
    Public Function GetSetting(ByVal key As String) As String
        Return Interaction.GetSetting("MatrixV3", "Settings", key, "")
    End Function

    Public Sub SaveSetting(ByVal key As String, ByVal value As String)
        Interaction.SaveSetting("MatrixV3", "Settings", key, value)
    End Sub
End Module
