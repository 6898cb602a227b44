' Shared helpers for the whole program: they turn dot-decimal input into numbers, show message
' boxes with translated text, open the Access databases and look up translations in them, and
' build paths under the user's local application data folder. Every translation goes through
' Translate, which reads from LangDBConnection. InitDB must therefore have opened that connection
' first; otherwise the lookup fails inside its Try and the original text is returned unchanged.
' The ShowMessage overloads and TranslateCtl rely on the language stored in ConfCountry.
Imports System
Imports System.Environment
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.IO


Public Module SharedFunctions

#Region "convert"


    ''' <summary>
    ''' The parameter has no type, so it is an Object and Replace is late-bound. The string that
    ''' comes back is converted to Double by Visual Basic under the current culture, so "3.5"
    ''' becomes "3,5" before it is parsed.
    ''' </summary>
    Public Function REConvertiNumero(ByRef num) As Double
        Return num.Replace(".", ",")
    End Function


    ''' <summary>
    ''' INPUT_OK tells the caller whether the conversion worked; on any failure the function returns
    ''' the 0 assigned first.
    ''' </summary>
    Public Function REInputNumerico(ByRef num As Object, ByRef INPUT_OK As Boolean, ByVal showMsg As Boolean) As Double

        Try
            REInputNumerico = 0
            INPUT_OK = True
            REInputNumerico = num.Replace(".", ",")

        Catch ex As Exception
            INPUT_OK = False
            ' Only the one-argument ShowMessage is used here, so the error caption is always
            ' "REcalc".
            If showMsg Then ShowMessage("Input Data Error")
        Finally

        End Try

    End Function
#End Region


#Region "ShowMessage"

    Public Function ShowMessage(ByVal msg As String, ByVal caption As String, _
        ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, _
        ByVal defaultButton As MessageBoxDefaultButton, _
        ByVal options As MessageBoxOptions) As DialogResult

        msg = TranslateMessageForMessageBox(msg)
        ' A caption of "recalc", in any letter case, is kept as is; every other caption goes
        ' through translation like the message.
        If caption.ToLower <> "recalc" Then caption = TranslateMessageForMessageBox(caption)
        Return MessageBox.Show(msg, caption, buttons, icon, defaultButton, options)
    End Function

    Public Function ShowMessage(ByVal msg As String, ByVal caption As String, _
        ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, _
        ByVal defaultButton As MessageBoxDefaultButton) As DialogResult

        msg = TranslateMessageForMessageBox(msg)
        If caption.ToLower <> "recalc" Then caption = TranslateMessageForMessageBox(caption)
        Return MessageBox.Show(msg, caption, buttons, icon, defaultButton)
    End Function

    Public Function ShowMessage(ByVal msg As String, ByVal caption As String, _
    ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult

        msg = TranslateMessageForMessageBox(msg)
        If caption.ToLower <> "recalc" Then caption = TranslateMessageForMessageBox(caption)
        Return MessageBox.Show(msg, caption, buttons, icon)
    End Function

    Public Function ShowMessage(ByVal msg As String, ByVal caption As String, _
    ByVal buttons As MessageBoxButtons) As DialogResult

        msg = TranslateMessageForMessageBox(msg)
        If caption.ToLower <> "recalc" Then caption = TranslateMessageForMessageBox(caption)
        Return MessageBox.Show(msg, caption, buttons)
    End Function

    Public Function ShowMessage(ByVal msg As String, ByVal caption As String) As DialogResult

        msg = TranslateMessageForMessageBox(msg)
        If caption.ToLower <> "recalc" Then caption = TranslateMessageForMessageBox(caption)
        Return MessageBox.Show(msg, caption)
    End Function

    Public Function ShowMessage(ByVal msg As String) As DialogResult

        msg = TranslateMessageForMessageBox(msg)
        ' The caption is fixed and never passed to translation.
        Return MessageBox.Show(msg, "REcalc")
    End Function


#End Region

#Region "DB connection"

    ''' <summary>
    ''' The result is the translated text, or the original input when translation throws or gives
    ''' only blanks.
    ''' </summary>
    Public Function TranslateMessageForMessageBox(ByVal input As String)

        Dim t As String = input
        ' The separator is built from carriage return and line feed characters, so a message with
        ' several parts can be translated part by part.
        Dim temp() As String = input.Split(Chr(13) & Chr(13) & Chr(13) & Chr(10))
        Try


            If temp.Length = 1 Then
                t = Translate(input, ConfCountry)
            Else
                t = ""
                Dim l As String = ""
                ' Each part is looked up on its own, and the results are joined with a single
                ' carriage return.
                For Each l In temp
                    If t <> "" Then t &= Chr(13)
                    t &= Translate(l, ConfCountry)
                Next
            End If
        Catch ex As Exception
            t = ""
        End Try

        If t.Trim = "" Then Return input
        Return t

    End Function

    ''' <summary>
    ''' Each connection is created and opened only while its field is Nothing, so calling this again
    ''' does not reopen a connection. All three database files are read from the application's
    ''' startup folder.
    ''' </summary>
    Public Sub InitDB()

        If LangDBConnection Is Nothing Then
            LangDBConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\Language.mdb;")
            LangDBConnection.Open()
        End If

        If UsersDBConnection Is Nothing Then
            UsersDBConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\Users.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            UsersDBConnection.Open()
        End If


        If ConfDBConnection Is Nothing Then
            ConfDBConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Application.StartupPath + "\Conf.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            ConfDBConnection.Open()
        End If

    End Sub

    Public Function Translate(ByVal Text As String, ByVal Lang As String) As String
        Dim t As String = ""
        Try

            Dim lang_colname As String = GetLanguageTable(Lang)
            ' The row is matched on the LG_VAL_2 column, which GetLanguageTable gives for
            ' "English", so the key is the English text. The selected column is always one of the
            ' fixed names from GetLanguageTable.
            Dim SQLcmd As New OleDbCommand("SELECT " & lang_colname & " FROM [Language] WHERE [LG_VAL_2]=?", LangDBConnection)
            ' A Nothing text is sent as an empty string, so the parameter is always bound.
            SQLcmd.Parameters.AddWithValue("@text", If(Text, ""))

            Dim RDR As OleDbDataReader = SQLcmd.ExecuteReader()

            If RDR.Read Then
                ' Only the first matching row is read. A database null becomes an empty string
                ' through ToString, which leads to the fallback below.
                t = RDR(lang_colname).ToString
            End If

            RDR.Close()
            RDR = Nothing

        Catch ex As Exception
            t = ""
        End Try

        ' When no row is found, the value is empty, or an error occurs, the caller gets the input
        ' text back.
        If t Is Nothing Or t = "" Then Return Text
        Return t
    End Function

    Public Function Translate(ByVal Text As String) As String
        Dim t As String = ""
        Try
            t = Translate(Text, ConfCountry)
        Catch ex As Exception
            t = ""
        End Try

        If t = "" Then Return Text

        Return t

    End Function

    ''' <summary>
    ''' The control's Tag holds the lookup key. Any failure is ignored, which leaves the control's
    ''' current Text unchanged.
    ''' </summary>
    Public Sub TranslateCtl(ByVal ctl As Control)
        Try
            If ctl.Tag <> Nothing Then
                ctl.Text = Translate(ctl.Tag.ToString, ConfCountry)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Maps a language name to its column in the Language table, for example "Deutsch" to
    ''' "LG_VAL_4". Any name not listed, including Nothing, falls back to "LG_VAL_1".
    ''' </summary>
    Public Function GetLanguageTable(ByVal Language As String) As String
        If Language = "English" Then Return "LG_VAL_2"
        If Language = "Deutsch" Then Return "LG_VAL_4"
        If Language = "Français" Then Return "LG_VAL_10"
        If Language = "Russian" Then Return "LG_VAL_9"
        If Language = "Polski" Then Return "LG_VAL_7"
        If Language = "Slovensky" Then Return "LG_VAL_6"
        If Language = "Other" Then Return "LG_VAL_8"
        If Language = "Svenska" Then Return "LG_VAL_3"
        If Language = "Espanol" Then Return "LG_VAL_5"
        Return "LG_VAL_1"
    End Function

#End Region

    ''' <summary>
    ''' Only builds the path; the file is neither created nor checked here.
    ''' </summary>
    Public Function GetLocalConfFile() As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Gardetro.txt")
    End Function

    Public Function GetREstoreFolder() As String
        Dim f As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "REstore")
        Try
            ' CreateDirectory does nothing if the folder already exists. Errors are ignored, so
            ' the returned path may point to a folder that does not exist.
            Directory.CreateDirectory((f))
        Catch ex As Exception
        End Try

        Return f

    End Function
    Public Function GetREprintFolder() As String
        Dim f As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "REprint")
        Try
            Directory.CreateDirectory((f))
        Catch ex As Exception
        End Try

        Return f

    End Function

    Public Function AllowRippleEdge(ByVal geometry As Integer) As Boolean
        ' Returns True only for geometry values 1 and 2.
        Return (geometry = 1 Or geometry = 2)
    End Function
End Module
