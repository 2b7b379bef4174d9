' Keeps the program's texts in a string array indexed by number and fills it from a remote
' translation request. Lang_code must be set first, because translate_texts sends it and, on
' success, swaps in the array built from the returned DataSet. Tl serves lookups with "?" outside
' the table, save_translation writes the table to a text file and add_tags_to_dictionary exposes
' it as "<%n%>" keys.
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports System.Windows.Forms

Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Public Class Translate
    ''' <summary>
    ''' Upper bound 8000 gives 8001 entries, all Nothing at first; translate_texts replaces the
    ''' array reference, so its length afterwards is whatever ds_to_array returns.
    ''' </summary>
    Public strTl(8000) As String
    ' Language code
    Dim strLang_code As String
    '#######################################
    '#######################################
    ' This function translate the programs texts
    '#######################################
    '#######################################
    Public Sub translate_texts(ByVal company_id As String, ByVal company_key As String, Optional ByVal silent As Boolean = False)

        ' Check if are using a proxy
        If BolProxy = True Then

            ' Use proxy
            objws = webservicelocal_proxy()

        End If


        ' Get translations
        Try

            Dim t As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_language_translation)
            Dim r As New FensavoReturnData
            Dim ds As New DataSet

            t.AddValue("language_code", Lang_code)

            ' Overide default timeout
            t.Timeout = 60000

            ds = t.Execute.GetReturnValue

            ' The table and strLanguage change only after the request and conversion both succeed,
            ' so an exception leaves the old table and language in place.
            strTl = ds_to_array(ds)

            strLanguage = Lang_code

        Catch ex As Exception

            ' No rethrow: callers continue after a failure whether or not silent hides the
            ' message.
            If Not silent Then
                MsgBox("Could not download translations, program cannot continue. Please try again.")
            End If

            logg("Errors occurred in translate.vb, translate_texts, message : " & ex.Message)

        End Try

    End Sub

    '*****************************

    '***************************
    ' Tanslate the language code
    '***************************
    Private Function map_lang_code_to_ISO(ByVal strCode As String) As String
        Try

            ' Matching is case-insensitive through UCase; for example "ger" becomes "deu", "Swe"
            ' becomes "swe", and any unlisted code or exception falls through to "eng".
            Select Case UCase(strCode)

                Case "SWE", "ENG", "TUR", "POL", "EST", "ESP", "POR", "BOS", "ARA", "NOR", "LAV", "DAN"
                    Return (LCase(strCode))

                Case "GER"
                    Return ("deu")

                Case "FRE"
                    Return ("fra")

                Case "DUT"
                    Return ("nld")


            End Select

        Catch ex As Exception

        End Try

        ' Default
        Return ("eng")


    End Function


    ''' <summary>
    ''' Named numbers of the translation table, for the callers that name a text rather than number it.
    ''' </summary>
    Public Enum Txt
        _Edit_pallet_flag = 7217
    End Enum

    ''' <summary>
    ''' Returns the entry when 0 &lt;= int &lt; length and "?" otherwise; with the initial table
    ''' Tl(8000) is in range while Tl(8001) and Tl(-1) give "?", and an in-range entry never filled
    ''' comes back as Nothing.
    ''' </summary>
    Public Function Tl(ByVal int As Integer) As String

        ' Translate tag
        If strTl.Length > int AndAlso int >= 0 Then

            Tl = strTl(int)

        Else

            Tl = "?"

        End If

    End Function

    Property Lang_code As String
        Get
            Return (strLang_code)
        End Get
        Set(value As String)
            strLang_code = value

        End Set
    End Property


    '*************************

    Public Sub save_translation(Optional ByVal machine_id As String = "")

        Dim oFile As System.IO.FileStream

        Dim oWrite As System.IO.StreamWriter

        Dim sEdit As String

        ' Get current directory
        Dim strCurrentdirectory As String = Directory.GetCurrentDirectory()

        ' The file name depends on StrApp: one value puts machine_id in the name, another puts
        ' strApp_user, and any other writes one shared file in the current directory.
        If StrApp = "fensavo_etouch" Then

            sEdit = strCurrentdirectory & "\fensavo_" & machine_id & "_translation.txt"

        ElseIf StrApp = "dratenex" Then

            sEdit = strCurrentdirectory & "\fensavo_" & strApp_user & "_translation.txt"

        Else

            sEdit = strCurrentdirectory & "\fensavo_translation.txt"

        End If


        ' FileMode.Create replaces an existing file; this open sits outside the Try, so a failure
        ' here propagates to the caller.
        oFile = New System.IO.FileStream(sEdit, IO.FileMode.Create, System.IO.FileAccess.ReadWrite)

        oWrite = New System.IO.StreamWriter(oFile)

        Dim i As Integer

        Dim intLen As Integer = UBound(strTl)

        Try

            For i = 0 To intLen

                ' Each entry becomes two lines, its index then its text; a Nothing entry writes an
                ' empty text line.
                oWrite.WriteLine(i)
                oWrite.WriteLine(Tl(i))

            Next

            oWrite.Close()
            oWrite.Dispose()

        Catch ex As Exception

            logg("Error , save_translation" & ex.Message)

        Finally

            Try
                oWrite.Dispose()
            Catch
            End Try

        End Try

    End Sub
    '*************************

    '**********************************
    ' Read translations
    '**********************************
    Public Function read_translation(Optional ByVal machine_id As String = "") As Boolean
        ' Always returns False without reading anything.
        Return (False)
    End Function

    '****************************
    ' Adds the tags and translations to a dictionary
    ' to be used on report
    '************************************************
    Public Sub add_tags_to_dictionary(ByRef dict As Dictionary(Of String, String))

        Try

            For i As Integer = 0 To strTl.Length - 1

                If strTl(i) IsNot Nothing AndAlso strTl(i) <> "" Then

                    ' Keys the caller already holds are kept; for example strTl(12) = "Stop" adds
                    ' "<%12%>" with "Stop" only if that key is absent.
                    If Not dict.ContainsKey("<%" & i & "%>") Then

                        dict.Add("<%" & i & "%>", strTl(i))
                    End If

                End If

            Next

        Catch ex As Exception

            logg("Exception in Translate - add_tags_to_dictionary, message: " & ex.Message)

        End Try


    End Sub

End Class

''' <summary>
''' Named numbers of the translation table used by the measurement pads. Their numbers are not in this
''' tree, so they are out of the table's range and Tl gives its "?" for them.
''' </summary>
Public Enum KeysFensavo
    ''' <summary>
    ''' Both names share the value -1, so converting either back to text yields the same name.
    ''' </summary>
    Start_measurement = -1
    Abort_measurement = -1
End Enum
