' Holds state shared by the program's forms and the helper functions they call. The shared state
' covers an Excel automation instance and its workbooks, the selected file's name, path and type,
' the options and results of the TVA declaration checks, and the location of the taxpayer data.
' The helpers are independent of one another except through appExcel: VersionDeExcel creates,
' quits and clears it, while myWaitForFileOpen uses it and needs a running instance to be in it
' already. Other helpers read fixed files under the Public belviBex folder, convert and clean
' text, and map periods, months, statements and declaration types to codes or captions. They also
' pick portal addresses from My.Settings or built-in values, and create or read Windows shortcuts
' through COM. Many helpers catch their own exceptions and return a fallback such as "", 0, False
' or "XML" instead of throwing.
Imports System.Security.Permissions
Imports System.IO
Imports System.Threading
Imports System.Net
Imports System.Net.Mail
Imports Microsoft.SqlServer.Server
Imports System.Data.SqlClient
Imports AdvancedDataGridView
Imports System.Xml.XPath
Imports Ionic.Zip
Imports System.Runtime.InteropServices
Imports System.Xml
Imports System.Management
Imports Microsoft.Office.Interop
Imports System.ComponentModel

Module belvibex_Public
    Public xxx

    ''' <summary>
    ''' Shared Excel automation instance. VersionDeExcel overwrites this field with a fresh
    ''' instance, quits that instance and sets the field to Nothing, so an instance held here before
    ''' that call can no longer be reached through the field afterwards. myWaitForFileOpen reads the
    ''' field without checking it.
    ''' </summary>
    Public appExcel As Microsoft.Office.Interop.Excel.Application
    Public appExcelSave As Boolean
    Public wb_MesDeclarations As Microsoft.Office.Interop.Excel.Workbook
    Public wb_MaDeclaration As Microsoft.Office.Interop.Excel.Workbook
    Public File_XmlToExcel As String

    Public strFolderPath_Value As String


    Public belvibex_Captcha_Saisie As String

    Public BELVIBEX_MODULE_LICENCE As Boolean
    Public BELVIBEX_GENERE_VALIDATION As Boolean
    Public BELVIBEX_MODULE_LICENCE_MESSAGE As String

    Public NameOfSelectedFile As String                             ' belviBex . xml ; belviBex . zip ; belviBex . xlsx ; belviBex . xls
    Public ExtensionOfSelectedFile As String                        ' .xml  ;  .zip  ;  .xlsx  ;  .xls 
    Public PathOfSelectedFile As String                           ' Model Source Path 
    Public OrigineOfSelectedFile As String                          ' Fichier Pivot (Charger Fichier Pivot) ; belviBex (Module Declaration DGI (Simpl))
    Public TypeOfSelectedFile As String

    Public NameOfXmlFile As String                          ' belviBex.xml
    Public NameOfXmlFileFullPath As String                  ' C:\Users\Public\belviBex\Nouveau\belviBex.xml
    Public NameOfZipFile As String                          ' belviBex.zip
    Public NameOfZipFileFullPath As String                  ' C:\Users\Public\belviBex\Nouveau\belviBex.zip

    Public NbresLignes As Long

    Public SimplConnect_Popup_Url As String


    Public SelectedTabControl1 As Integer


    Public NameOfFileToJoin As String


    ''' <summary>
    ''' Options for the TVA declaration send flow, shared through this module so that several forms
    ''' can read and set them. As plain module fields with no initialisers, the Booleans start False
    ''' and the Strings start Nothing until something assigns them.
    ''' </summary>
    Public Option_EnvoyerDeclarTva_ContribuableNom As String
    Public Option_EnvoyerDeclarTva_ContribuableIF As String
    Public Option_EnvoyerDeclarTva_Periode As String
    Public Option_EnvoyerDeclarTva_Regime As String
    Public Option_EnvoyerDeclarTva_Credit_Verifier As Boolean

    Public Option_EnvoyerDeclarTva_RelDed As Boolean
    Public Option_EnvoyerDeclarTva_RelDed_Joindre As Boolean
    Public Option_EnvoyerDeclarTva_RelDed_Generer As Boolean
    Public Option_EnvoyerDeclarTva_RelDed_NameOfZipToJoindre As String

    Public Option_EnvoyerDeclarTva_Etranger As Boolean
    Public Option_EnvoyerDeclarTva_Etranger_Saisie As Boolean
    Public Option_EnvoyerDeclarTva_Etranger_Joindre As Boolean
    Public Option_EnvoyerDeclarTva_Etranger_Generer As Boolean
    Public Option_EnvoyerDeclarTva_Etranger_NameOfPdfToJoindre As String

    ''' <summary>
    ''' Results of the TVA declaration checks. Most checks are held as a _NOk flag next to the two
    ''' amounts that were compared, one from MaDeclar and one from Simpl. Nothing in this module
    ''' resets them, so the values stay as the last assignment left them until a caller clears them.
    ''' </summary>
    Public Resultat_VerifDeclarTva_Creation As Boolean = False
    Public Resultat_VerifDeclarTva_IdDeclaration As String = ""

    Public Resultat_VerifDeclarTva_CATotal_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_CATotal_MaDeclar As Double
    Public Resultat_VerifDeclarTva_CATotal_Simpl As Double

    Public Resultat_VerifDeclarTva_CAImposable_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_CAImposable_MaDeclar As Double
    Public Resultat_VerifDeclarTva_CAImposable_Simpl As Double

    Public Resultat_VerifDeclarTva_TvaExigible_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_TvaExigible_MaDeclar As Double
    Public Resultat_VerifDeclarTva_TvaExigible_Simpl As Double

    Public Resultat_VerifDeclarTva_TvaDeductible_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_TvaDeductible_MaDeclar As Double
    Public Resultat_VerifDeclarTva_TvaDeductible_Simpl As Double

    Public Resultat_VerifDeclarTva_CAImposable_Etranger_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_CAImposable_Etranger_MaDeclar As Double
    Public Resultat_VerifDeclarTva_CAImposable_Etranger_Simpl As Double

    Public Resultat_VerifDeclarTva_TvaExigible_Etranger_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_TvaExigible_Etranger_MaDeclar As Double
    Public Resultat_VerifDeclarTva_TvaExigible_Etranger_Simpl As Double

    Public Resultat_VerifDeclarTva_Credit_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_Credit_Montant As Double
    Public Resultat_VerifDeclarTva_Credit_Periode As String = ""
    Public Resultat_VerifDeclarTva_Credit_MaDeclar As Double
    Public Resultat_VerifDeclarTva_Credit_Simpl As Double

    Public Resultat_VerifDeclarTva_RelDed_Generer_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_RelDed_Generer_File As String = ""
    Public Resultat_VerifDeclarTva_RelDed_Joindre_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_RelDed_Joindre_File As String = ""
    Public Resultat_VerifDeclarTva_RelDed_Joindre_Traite As Boolean = False

    Public Resultat_VerifDeclarTva_RelDed_TvaDeductible_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_RelDed_TvaDeductible_MaDeclar As Double
    Public Resultat_VerifDeclarTva_RelDed_TvaDeductible_Simpl As Double

    Public Resultat_VerifDeclarTva_Etranger_Saisie_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_Etranger_Saisie_Simpl_Base As Double
    Public Resultat_VerifDeclarTva_Etranger_Saisie_Simpl_Tva As Double
    Public Resultat_VerifDeclarTva_Etranger_Saisie_MaDeclar_Base As Double
    Public Resultat_VerifDeclarTva_Etranger_Saisie_MaDeclar_Tva As Double

    Public Resultat_VerifDeclarTva_Etranger_Generer_NOk As Boolean = False
    Public Resultat_VerifDeclarTva_Etranger_Generer_File As String = ""

    Public Resultat_VerifDeclarTva_Etranger_Joindre_NOk As Boolean = False

    ''' <summary>
    ''' Fixed path of the taxpayer XML data file; as a public field it can be reassigned at run
    ''' time. IsDatasetModified_Contribuables starts False and no code in this module changes it.
    ''' </summary>
    Public xlmDataBaseData_Contribuables As String = "C:\Users\Public\belviBex\Parameters\belvibex_Contribuables.xml"
    Public IsDatasetModified_Contribuables As Boolean = False

    ''' <summary>
    ''' Reads the second line of belvibex.cfg and drops its first two characters, keeping at most 200.
    ''' A missing file or a file with fewer than two lines falls back to "XML".
    ''' </summary>
    Public Function ContribuablesBDOption() As String
        Try
            Dim TextLines() As String = File.ReadAllLines("C:\Users\Public\belviBex\Parameters\belvibex.cfg")
            Return Mid((TextLines(1)).ToString, 3, 200)
        Catch ex As Exception
            ' Every exception ends here, including an access-denied or locked file as well as a
            ' missing file or a short one.
            Return "XML"
        End Try
    End Function
    ''' <summary>
    ''' Reads the third line of the same belvibex.cfg as ContribuablesBDOption (index 2 of the
    ''' zero-based array) and returns it from its third character on, at most 200 characters; a line
    ''' "abXYZ" gives "XYZ". A missing file, a file with fewer than three lines, or any read error
    ''' gives "" rather than a default server.
    ''' </summary>
    Public Function ContribuablesBDServer() As String
        Try
            Dim TextLines() As String = File.ReadAllLines("C:\Users\Public\belviBex\Parameters\belvibex.cfg")
            ' Mid returns "" instead of throwing when the line has two characters or fewer, so a
            ' too-short line also yields "".
            Return Mid((TextLines(2)).ToString, 3, 200)
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Lists every process through WMI (Win32_Process), asks each for its owner, and returns the
    ''' user name of the first process named exactly explorer.exe. With several signed-in users the
    ''' result is whichever explorer.exe WMI enumerates first. When none is found the loop ends
    ''' without a Return and the function yields Nothing. WMI errors are not caught and reach the
    ''' caller.
    ''' </summary>
    Public Function GetUserName() As String
        Dim SelectQuery As New System.Management.SelectQuery("Win32_Process")
        Dim search As New System.Management.ManagementObjectSearcher(SelectQuery)
        Dim info As System.Management.ManagementObjectCollection = search.Get()
        Dim curItem As System.Management.ManagementObject
        Dim name1 As String
        For Each curItem In info
            ' Arg(1) declares two slots, indexes 0 and 1. GetOwner fills them with the owner's
            ' user name and domain, and only Arg(0), the user name, is returned.
            Dim Arg(1) As String
            ' GetOwner is invoked for every process before its name is tested, so the time taken
            ' grows with the number of running processes.
            curItem.InvokeMethod("GetOwner", Arg)
            name1 = curItem("Name").ToString()
            ' The comparison is case-sensitive, so a process reported as "Explorer.exe" would not
            ' match.
            If name1 = "explorer.exe" Then
                Return Arg(0)
            End If
        Next
    End Function
    ''' <summary>
    ''' Returns True as soon as a read stream to the Google home page opens; the page body is never
    ''' read. Any exception gives False, so no network, DNS failure, timeout, proxy refusal and HTTP
    ''' error statuses all look the same to the caller.
    ''' </summary>
    Public Function CheckForInternetConnection() As Boolean
        Try
            Using client = New WebClient()
                ' The Using blocks dispose the stream and the client even on the early Return
                ' inside them.
                Using stream = client.OpenRead("https://www.google.com/")
                    Return True
                End Using
            End Using
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Starts Excel through COM, reads its major version, then shuts it down. The Version string is
    ''' cut before its first dot and converted with Val: "16.0" gives InStr 3, Left(…, 2) = "16",
    ''' result 16. The result is 0 when Excel is not installed or cannot start. It is also 0 when
    ''' Version has no dot, because InStr then returns 0, Left with length -1 throws, and the Catch
    ''' sets 0.
    ''' </summary>
    Public Function VersionDeExcel() As Integer
        Try
            appExcel = CreateObject("Excel.Application")
            VersionDeExcel = Val(Left(appExcel.Version, InStr(appExcel.Version, ".") - 1))
        Catch ex As Exception
            VersionDeExcel = 0
        Finally
            ' Finally runs on success and failure alike, so a started Excel process is quit and
            ' the shared field cleared even after a failed parse.
            If appExcel IsNot Nothing Then appExcel.Quit()
            appExcel = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns the full Version string, such as "16.0", rather than an integer. It uses a separate
    ''' local instance through late binding, so appExcel is left untouched. There is no Try, so
    ''' failing to create Excel or to read the version throws to the caller.
    ''' </summary>
    Public Function GetExcelVersion() As String
        Dim myExcelApp As Object = CreateObject("Excel.Application")
        Dim myExcelapp_obj As Object = myExcelApp
        GetExcelVersion = myExcelapp_obj.application.version
        myExcelapp_obj.quit()
        myExcelApp = Nothing
        myExcelapp_obj = Nothing
    End Function
    ''' <summary>
    ''' Tells whether the file is held elsewhere by trying to open it for read/write with an
    ''' exclusive lock (OpenShare.LockReadWrite). If the open fails the function returns True. If it
    ''' succeeds, the file is closed at once and the function falls through to its default of False.
    ''' A path that does not exist also gives False. Any failure of the open counts as in use, so a
    ''' read-only file, or one the user may not write, also returns True.
    ''' </summary>
    Public Function FileInUse(ByVal MonFichier As String) As Boolean
        Try
            If File.Exists(MonFichier) = True Then
                Try
                    ' FreeFile hands out the next unused number of the legacy FileOpen/FileClose
                    ' API, and FileClose releases it again.
                    Dim myfreefile = FreeFile()
                    FileOpen(myfreefile, MonFichier, OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
                    FileClose(myfreefile)
                Catch
                    Return True
                End Try
            End If
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Turns a value of any type into an amount rounded to two decimals, with 0 for empty,
    ''' unparsable or Nothing input (Nothing throws at ToString and is caught). Spaces are removed
    ''' and dots turned into commas before CDbl parses with the current culture, so the result
    ''' assumes a culture whose decimal separator is the comma. Under that assumption " 1 234.567"
    ''' becomes "1234,567" and then 1234.57.
    ''' </summary>
    Public Function ConvertToDouble(NombreToConvert) As Double
        Try
            NombreToConvert = NombreToConvert.ToString.Replace(" ", "").Replace(".", ",")
            If Trim(NombreToConvert.ToString) = "" Then
                Return 0.00
            ElseIf IsNumeric(CDbl(NombreToConvert)) Then
                ' Math.Round without a MidpointRounding argument rounds exact halves to the even
                ' digit: 0.125 gives 0.12 and 0.375 gives 0.38.
                Return Math.Round(CDbl(NombreToConvert), 2)
            Else
                Return 0.00
            End If
        Catch ex As Exception
            Return 0.00
        End Try
    End Function
    ''' <summary>
    ''' Replaces lowercase accented letters with their base letter and a few symbols with
    ''' look-alikes (@ to a, &amp; to e, $ to S, £ to L, ² to 2). It turns spaces, quotes,
    ''' punctuation, path separators and wildcard characters into underscores. The replacements run
    ''' one after another, but no replacement output is itself searched for later, so their order
    ''' does not change the result. Only the lowercase accented forms are listed, so "É" is kept as
    ''' it is. A carriage return becomes "_" while a line feed is kept. Example: "Relevé T1/2.xml"
    ''' gives "Releve_T1_2_xml".
    ''' </summary>
    Public Function RemplacerAccents(String_A_RemplacerAccents As String) As String
        Dim String_RemplacerAccents As String
        String_RemplacerAccents = String_A_RemplacerAccents
        String_RemplacerAccents = Replace(String_RemplacerAccents, "à", "a")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "ä", "a")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "â", "a")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "ç", "c")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "è", "e")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "é", "e")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "ë", "e")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "ê", "e")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "ï", "i")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "î", "i")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "ö", "o")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "ô", "o")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "ù", "u")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "ü", "u")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "û", "u")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "µ", "u")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "@", "a")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "&", "e")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "$", "S")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "£", "L")
        ' Only the plain space character is replaced; tabs and other whitespace pass through
        ' unchanged.
        String_RemplacerAccents = Replace(String_RemplacerAccents, " ", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, """", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "'", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "`", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "%", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "¤", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "~", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "#", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "°", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "²", "2")
        String_RemplacerAccents = Replace(String_RemplacerAccents, ".", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "/", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "\", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, ":", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, ";", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, ",", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "?", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "<", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, ">", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "!", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "|", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, "*", "_")
        String_RemplacerAccents = Replace(String_RemplacerAccents, vbCr, "_")
        Return String_RemplacerAccents
    End Function
    ''' <summary>
    ''' Month number to lowercase, accented French month name: 1 gives "janvier" and 12 gives
    ''' "décembre". 0, negative numbers and anything above 12 give "". The names differ in case from
    ''' those SpliteMois looks for, so the output of this function is not recognised by SpliteMois.
    ''' </summary>
    Public Function Mois_Caption(MoisNum As Integer) As String
        Select Case MoisNum
            Case 1
                Return "janvier"
            Case 2
                Return "février"
            Case 3
                Return "mars"
            Case 4
                Return "avril"
            Case 5
                Return "mai"
            Case 6
                Return "juin"
            Case 7
                Return "juillet"
            Case 8
                Return "août"
            Case 9
                Return "septembre"
            Case 10
                Return "octobre"
            Case 11
                Return "novembre"
            Case 12
                Return "décembre"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' This wrapper and the next return the belvibex_connexion_a_go and belvibex_connexion_v_go
    ''' settings as they stand at the moment of the call, with no caching in this module.
    ''' </summary>
    Public Function belvibex_connexion_a_go() As Boolean
        Return My.Settings.belvibex_connexion_a_go
    End Function
    Public Function belvibex_connexion_v_go() As Boolean
        Return My.Settings.belvibex_connexion_v_go
    End Function
    ''' <summary>
    ''' Contrôle hors ligne d'une licence (numéro de série, numéro du module). Aucune clé n'est
    ''' fabriquée ici : la réponse vide n'égale aucune clé enregistrée, donc le contrôle hors ligne
    ''' n'active aucun module.
    ''' </summary>
    Public Function Apoutete(ByVal nungs As String, ByVal NumModule As Integer) As String
        Return ""
    End Function
    ''' <summary>
    ''' Picks a portal address from the concatenation of strModule and strMode, so "TVA" with "IN"
    ''' selects "TVAIN" and "TVA" with "OUT2" selects "TVAOUT2". Only the joined text is matched, so
    ''' any split that forms a listed key works, for example "RECHERCHEENTREPRISE" with an empty
    ''' mode. A Nothing argument joins as empty text. A few keys return built-in addresses and the
    ''' rest come from My.Settings. Any unknown key, like an exception while reading settings, gives
    ''' the general teleservices portal address.
    ''' </summary>
    Public Function Simpl_Connect_Link(ByVal strModule As String, ByVal strMode As String) As String
        Try
            Select Case strModule & strMode
                Case "TVAIN"
                    Simpl_Connect_Link = "https://tva.tax.gov.ma/tva/#/login"
                Case "ISIN"
                    Simpl_Connect_Link = "https://is.tax.gov.ma/is/"
                Case "IRIN"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_Ir_Connect_In
                Case "TPTSCIN"
                    Simpl_Connect_Link = "https://tl.tax.gov.ma/tl/private/login.do?method=reload&feature=TL&langue=fr"
                Case "TIMBRESIN"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_Timbre_Connect_In
                Case "COMPTEFISCALIN"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_CompteFiscal_Connect_In
                Case "ATTESTATIONIN"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_Attestation_Connect_In
                Case "RECLAMATIONIN"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_Reclamation_Connect_In
                Case "TVAOUT"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_Tva_Connect_Out
                Case "TVAOUT2"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_Tva_Connect_Out2
                Case "ISOUT"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_Is_Connect_Out
                Case "IROUT"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_Ir_Connect_Out
                Case "TPTSCOUT"
                    Simpl_Connect_Link = "https://tl.tax.gov.ma/tl/private/logout.do?langue=fr"
                Case "TIMBRESOUT"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_Timbre_Connect_Out
                Case "COMPTEFISCALOUT"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_CompteFiscal_Connect_Out
                Case "ATTESTATIONOUT"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_Attestation_Connect_Out
                Case "RECLAMATIONOUT"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_Reclamation_Connect_Out
                Case "RECHERCHEENTREPRISE"
                    Simpl_Connect_Link = My.Settings.DGI_Simpl_RechercheEntreprise
                Case Else
                    Simpl_Connect_Link = "https://portail.tax.gov.ma/wps/portal/DGI/Teleservices"
            End Select
        Catch ex As Exception
            Simpl_Connect_Link = "https://portail.tax.gov.ma/wps/portal/DGI/Teleservices"
        End Try
    End Function

    ''' <summary>
    ''' Reorders the characters of Text without changing them. The first loop takes every second
    ''' character counting back from the last one, and the second loop takes the remaining ones,
    ''' also from the end. For "ABCDE" the first loop takes positions 5, 3, 1 ("ECA") and the second
    ''' 4, 2 ("DB"), giving "ECADB"; "ABCD" gives "DBCA". The length is kept and an empty string
    ''' gives an empty string; Nothing throws at Text.Length.
    ''' </summary>
    Function Obfuscate(Text As String) As String
        Obfuscate = String.Empty
        For intI As Integer = Text.Length To 1 Step -2
            Obfuscate = Obfuscate + Mid(Text, intI, 1)
        Next
        For intI As Integer = Text.Length - 1 To 1 Step -2
            Obfuscate = Obfuscate + Mid(Text, intI, 1)
        Next
    End Function

    Function Deobfuscate(Text As String) As String
        Deobfuscate = String.Empty
        ' remainder is 1 for odd lengths and 0 for even ones, and decides which of the two
        ' conditional appends runs on each step of the loop.
        Dim remainder As Integer = Text.Length Mod 2
        For intI As Integer = Text.Length + remainder To 1 Step -1
            If remainder = 0 Then
                Deobfuscate = Deobfuscate + Mid(Text, intI + Text.Length, 1)
            End If
            Deobfuscate = Deobfuscate + Mid(Text, intI, 1)
            If remainder = 1 And intI <> 1 Then
                Deobfuscate = Deobfuscate + Mid(Text, intI + Text.Length, 1)
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns the period before the given one, formatted as year, dash, type and number. For "M",
    ''' month 1 wraps to month 12 of the previous year; for "T", quarter 1 wraps to quarter 4 of the
    ''' previous year. Other numbers drop by one, so Annee 10, "T", 1 gives "9-T4" and Annee 10,
    ''' "M", 5 gives "10-M4". Any other PeriodeType leaves both values unchanged, so the given
    ''' period comes back. Numbers are not range-checked: "M" with 0 gives "10-M-1".
    ''' </summary>
    Public Function TvaPeriodePrecedente(Annee As Integer, PeriodeType As String, PeriodeNum As Integer) As String
        Try
            Select Case PeriodeType
                Case "M"
                    If PeriodeNum = 1 Then
                        PeriodeNum = 12 : Annee -= 1
                    Else
                        PeriodeNum -= 1 : Annee = Annee
                    End If
                Case "T"
                    If PeriodeNum = 1 Then
                        PeriodeNum = 4 : Annee -= 1
                    Else
                        PeriodeNum -= 1 : Annee = Annee
                    End If
            End Select
            ' The integers are joined without padding, so month 3 appears as "M3", not "M03".
            Return (Annee & "-" & PeriodeType & PeriodeNum)
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Extracts a capitalised French month name from a caption by substring search. Months are
    ''' tested in calendar order and the first one found wins, so a caption containing two month
    ''' names returns the one earlier in the year. String.Contains is case-sensitive, so the
    ''' lowercase names from Mois_Caption are not found and give "". Nothing as MyCaption throws at
    ''' Contains.
    ''' </summary>
    Public Function SpliteMois(ByVal MyCaption As String) As String
        If MyCaption.Contains("Janvier") Then
            Return "Janvier"
        ElseIf MyCaption.Contains("Février") Then
            Return "Février"
        ElseIf MyCaption.Contains("Mars") Then
            Return "Mars"
        ElseIf MyCaption.Contains("Avril") Then
            Return "Avril"
        ElseIf MyCaption.Contains("Mai") Then
            Return "Mai"
        ElseIf MyCaption.Contains("Juin") Then
            Return "Juin"
        ElseIf MyCaption.Contains("Juillet") Then
            Return "Juillet"
        ElseIf MyCaption.Contains("Août") Then
            Return "Août"
        ElseIf MyCaption.Contains("Septembre") Then
            Return "Septembre"
        ElseIf MyCaption.Contains("Octobre") Then
            Return "Octobre"
        ElseIf MyCaption.Contains("Novembre") Then
            Return "Novembre"
        ElseIf MyCaption.Contains("Décembre") Then
            Return "Décembre"
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Maps an exact statement label of model "N" to a numeric identifier. Labels must match
    ''' character for character, including the ellipsis character at the end of the two shortened
    ''' titles and the double space before "Fusions". CodeTableauLiasse and LibTableauLiasse use the
    ''' same label keys, so adding a statement means adding that key to all three functions. For
    ''' example, "Bilan (Actif)" gives 2 here, "01_1" from CodeTableauLiasse and "Bilan (actif)"
    ''' from LibTableauLiasse.
    ''' </summary>
    Public Function IdTableauLiasse(LibTableau As String, LibModele As String) As Integer
        ' Assigning Nothing to an Integer result sets it to 0. That value is returned for model
        ' "S", for any other model and for any label no Case matches.
        IdTableauLiasse = Nothing
        Select Case LibModele
            Case "N"
                Select Case LibTableau
                    Case "Bilan (Actif)"
                        Return 2
                    Case "Bilan (Passif)"
                        Return 1
                    Case "Compte de Produits et Charges (Hors Taxes)"
                        Return 6
                    Case "Passage du Résultat Net Comptable au Résultat Net Fiscal"
                        Return 7
                    Case "Tableau des Immobilisations Autres que Financières"
                        Return 11
                    Case "Etat des Soldes de Gestion (E.S.G)"
                        Return 32
                    Case "Détail des Postes du C.P.C."
                        Return 34
                    Case "Tableau des Biens en Crédit-Bail"
                        Return 23
                    Case "Tableau des Amortissements"
                        Return 24
                    Case "Tableau des Provisions"
                        Return 37
                    Case "Tableau des Plus ou Moins Values sur Cessions ou Retraits d'Immobilisations"
                        Return 38
                    Case "Tableau des Titres de Participation"
                        Return 39
                    Case "Détail de La Taxe sur La Valeur Ajoutée"
                        Return 40
                    Case "Etat de Répartition du Capital Social"
                        Return 41
                    Case "Tableau d'Affectation des Résultats Intervenue au Cours de l'Exercice"
                        Return 5
                    Case "Ancien - Etat pour le Calcul de l'Impôt dû par les Entreprises Bénéficiant des Mesures …"
                        Return 10
                    Case "Etat des Dotations aux Amortissements Relatifs aux Immobilisations"
                        Return 12
                    Case "Etat des Plus-Values Constatées en Cas de  Fusions"
                        Return 26
                    Case "Etat des Intérêts des Emprunts Contractés Auprès des Associés Et des Tiers Autres que …"
                        Return 27
                    Case "Tableau des Locations et Baux Autres que le Crédit-Bail"
                        Return 28
                    Case "Etat Detaillé des Stocks"
                        Return 36
                    Case "Tableau des Opérations en Devises Comptabilisées pendant L'Excercice"
                        Return 200
                    Case "Etat des Changements de Méthodes"
                        Return 201
                    Case "Etat des Dérogations"
                        Return 202
                    Case "Tableau de Financement de l'Exercice"
                        Return 203
                    Case "Principales Méthodes d'Evaluation Spécifiques à l'Entreprise"
                        Return 220
                    Case "Etat Pour Le Calcul de l'Impôt sur les Sociétés - Entreprises Encouragées"
                        Return 240
                End Select
            Case "S"
            Case Else
        End Select
    End Function

    ''' <summary>
    ''' Returns the position code of a model "N" statement, with the balance sheet split into "01_1"
    ''' and "01_2" and the other statements numbered "02" to "26". This numbering is independent of
    ''' IdTableauLiasse: "Etat des Dérogations" is "24" here but 202 there. The codes are strings so
    ''' that leading zeros are kept. Unknown labels and any model other than "N" give "".
    ''' </summary>
    Public Function CodeTableauLiasse(LibTableau As String, LibModele As String) As String
        Select Case LibModele
            Case "N"
                Select Case LibTableau
                    Case "Bilan (Actif)"
                        Return "01_1"
                    Case "Bilan (Passif)"
                        Return "01_2"
                    Case "Compte de Produits et Charges (Hors Taxes)"
                        Return "02"
                    Case "Passage du Résultat Net Comptable au Résultat Net Fiscal"
                        Return "03"
                    Case "Tableau des Immobilisations Autres que Financières"
                        Return "04"
                    Case "Etat des Soldes de Gestion (E.S.G)"
                        Return "05"
                    Case "Détail des Postes du C.P.C."
                        Return "06"
                    Case "Tableau des Biens en Crédit-Bail"
                        Return "07"
                    Case "Tableau des Amortissements"
                        Return "08"
                    Case "Tableau des Provisions"
                        Return "09"
                    Case "Tableau des Plus ou Moins Values sur Cessions ou Retraits d'Immobilisations"
                        Return "10"
                    Case "Tableau des Titres de Participation"
                        Return "11"
                    Case "Détail de La Taxe sur La Valeur Ajoutée"
                        Return "12"
                    Case "Etat de Répartition du Capital Social"
                        Return "13"
                    Case "Tableau d'Affectation des Résultats Intervenue au Cours de l'Exercice"
                        Return "14"
                    Case "Ancien - Etat pour le Calcul de l'Impôt dû par les Entreprises Bénéficiant des Mesures …"
                        Return "15"
                    Case "Etat des Dotations aux Amortissements Relatifs aux Immobilisations"
                        Return "16"
                    Case "Etat des Plus-Values Constatées en Cas de  Fusions"
                        Return "17"
                    Case "Etat des Intérêts des Emprunts Contractés Auprès des Associés Et des Tiers Autres que …"
                        Return "18"
                    Case "Tableau des Locations et Baux Autres que le Crédit-Bail"
                        Return "19"
                    Case "Etat Detaillé des Stocks"
                        Return "20"
                    Case "Tableau des Opérations en Devises Comptabilisées pendant L'Excercice"
                        Return "21"
                    Case "Tableau de Financement de l'Exercice"
                        Return "22"
                    Case "Principales Méthodes d'Evaluation Spécifiques à l'Entreprise"
                        Return "23"
                    Case "Etat des Dérogations"
                        Return "24"
                    Case "Etat des Changements de Méthodes"
                        Return "25"
                    Case "Etat Pour Le Calcul de l'Impôt sur les Sociétés - Entreprises Encouragées"
                        Return "26"
                    Case Else
                        Return ""
                End Select
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Returns the display title of a model "N" statement. Most titles are the label in upper case
    ''' without accents. The two balance-sheet titles stay in mixed case, and "(hors taxes)" stays
    ''' lowercase in the income statement title. The two labels shortened with an ellipsis are given
    ''' their full wording, and the double space before "FUSIONS" is kept. Unknown labels and other
    ''' models give "".
    ''' </summary>
    Public Function LibTableauLiasse(LibTableau As String, LibModele As String) As String
        Select Case LibModele
            Case "N"
                Select Case LibTableau
                    Case "Bilan (Actif)"
                        Return "Bilan (actif)"
                    Case "Bilan (Passif)"
                        Return "Bilan (passif)"
                    Case "Compte de Produits et Charges (Hors Taxes)"
                        Return "COMPTE DE PRODUITS ET CHARGES (hors taxes)"
                    Case "Passage du Résultat Net Comptable au Résultat Net Fiscal"
                        Return "PASSAGE DU RESULTAT NET COMPTABLE AU RESULTAT NET FISCAL"
                    Case "Tableau des Immobilisations Autres que Financières"
                        Return "TABLEAU DES IMMOBILISATIONS AUTRES QUE FINANCIERES"
                    Case "Etat des Soldes de Gestion (E.S.G)"
                        Return "ETAT DES SOLDES DE GESTION (E.S.G)"
                    Case "Détail des Postes du C.P.C."
                        Return "DETAIL DES POSTES DU C.P.C."
                    Case "Tableau des Biens en Crédit-Bail"
                        Return "TABLEAU DES BIENS EN CREDIT-BAIL"
                    Case "Tableau des Amortissements"
                        Return "TABLEAU DES AMORTISSEMENTS"
                    Case "Tableau des Provisions"
                        Return "TABLEAU DES PROVISIONS"
                    Case "Tableau des Plus ou Moins Values sur Cessions ou Retraits d'Immobilisations"
                        Return "TABLEAU DES PLUS OU MOINS VALUES SUR CESSIONS OU RETRAITS D'IMMOBILISATIONS"
                    Case "Tableau des Titres de Participation"
                        Return "TABLEAU DES TITRES DE PARTICIPATION"
                    Case "Détail de La Taxe sur La Valeur Ajoutée"
                        Return "DETAIL DE LA TAXE SUR LA VALEUR AJOUTEE"
                    Case "Etat de Répartition du Capital Social"
                        Return "ETAT DE REPARTITION DU CAPITAL SOCIAL"
                    Case "Tableau d'Affectation des Résultats Intervenue au Cours de l'Exercice"
                        Return "TABLEAU D'AFFECTATION DES RESULTATS INTERVENUE AU COURS DE L'EXERCICE"
                    Case "Ancien - Etat pour le Calcul de l'Impôt dû par les Entreprises Bénéficiant des Mesures …"
                        Return "ANCIEN - ETAT POUR LE CALCUL DE L'IMPOT DU PAR LES ENTREPRISES BENEFICIANT DES MESURES D'ENCOURAGEMENT AUX INVESTISSEMENTS"
                    Case "Etat des Dotations aux Amortissements Relatifs aux Immobilisations"
                        Return "ETAT DES DOTATIONS AUX AMORTISSEMENTS RELATIFS AUX IMMOBILISATIONS"
                    Case "Etat des Plus-Values Constatées en Cas de  Fusions"
                        Return "ETAT DES PLUS-VALUES CONSTATEES EN CAS DE  FUSIONS"
                    Case "Etat des Intérêts des Emprunts Contractés Auprès des Associés Et des Tiers Autres que …"
                        Return "ETAT DES INTERETS DES EMPRUNTS CONTRACTES AUPRES DES ASSOCIES ET DES TIERS AUTRES QUE LES ORGANISMES DE BANQUE OU DE CREDIT"
                    Case "Tableau des Locations et Baux Autres que le Crédit-Bail"
                        Return "TABLEAU DES LOCATIONS ET BAUX AUTRES QUE LE CREDIT-BAIL"
                    Case "Etat Detaillé des Stocks"
                        Return "ETAT DETAILLE DES STOCKS"
                    Case "Tableau des Opérations en Devises Comptabilisées pendant L'Excercice"
                        Return "TABLEAU DES OPERATIONS EN DEVISES COMPTABILISEES PENDANT L'EXCERCICE"
                    Case "Etat des Changements de Méthodes"
                        Return "ETAT DES CHANGEMENTS DE METHODES"
                    Case "Etat des Dérogations"
                        Return "ETAT DES DEROGATIONS"
                    Case "Tableau de Financement de l'Exercice"
                        Return "TABLEAU DE FINANCEMENT DE L'EXERCICE"
                    Case "Principales Méthodes d'Evaluation Spécifiques à l'Entreprise"
                        Return "PRINCIPALES METHODES D'EVALUATION SPECIFIQUES A L'ENTREPRISE"
                    Case "Etat Pour Le Calcul de l'Impôt sur les Sociétés - Entreprises Encouragées"
                        Return "ETAT POUR LE CALCUL DE L'IMPOT SUR LES SOCIETES - ENTREPRISES ENCOURAGEES"
                    Case Else
                        Return ""
                End Select
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Returns the French and Arabic title of an IS declaration type, the two parts separated by "
    ''' / ". Numbers 1 to 52 are listed except 17, 29, 36, 39 and 45; those, 0, negative numbers and
    ''' anything above 52 return "". The Case order is not numeric (14 before 13, 34 before 33, 50
    ''' before 49), which has no effect because each Case matches a single value.
    ''' </summary>
    Public Function LibDeclarationIs(ByVal NumTypeDeclarationIs As Integer) As String
        Select Case NumTypeDeclarationIs
            Case 1
                Return "1er Acompte / الدفعة المقدمة على الحساب الأولى"
            Case 2
                Return "2ème Acompte / الدفعة المقدمة على الحساب الثانية"
            Case 3
                Return "3ème Acompte / الدفعة المقدمة على الحساب الثالثة"
            Case 4
                Return "4ème Acompte / الدفعة المقدمة على الحساب الرابعة"
            Case 5
                Return "Reliquat d'impôt /  مبلغ التسوية"
            Case 6
                Return "Dispense versement /  إقرار بالإعفاء من الأداء"
            Case 7
                Return "Résultat fiscal et Liasse / الإقرار بالحصيلة المفروضة عليها الضريبة "
            Case 8
                Return "Produits de placement à revenu fixe / الحاصلات من التوظيفات المالية ذات الدخل الثابت"
            Case 9
                Return "CA-Sociétés non résidentes adjudicataires de marché - Option à l'imposition forf / رقم الأعمال-الشركات الغير مقيمة المبرمة معها صفقات أشغال أو بناء أو تركيب-اختيار الخضوع للضريبة الجزافية"
            Case 10
                Return "Rémunérations versées à des personnes non résidentes /  إقــرار بالمكافآت المدفوعة للأشخاص غير المقيمين"
            Case 11
                Return "Rémunérations versées à des tiers /  إقرار متعلق بالمكافآت المدفوعة للغير  "
            Case 12
                Return "Plus values résultant des cessions de valeurs mobilières - Stés Non Résidentes /   زائد القيمة الناتج عن تفويتات القيم المنقولة المحققة  الشركات الغير مقيمة"
            Case 14
                Return "Rémunérations versées à des tiers (Médecins) /  إقرار متعلق بالمكافآت المدفوعة للغير (أطباء)"
            Case 13
                Return "Produits des actions, parts sociales et revenus assimilés /  إقرار بعوائد اللأسهم وحصص المشاركة والدخول المعتربة في حكمها"
            Case 15
                Return "Versement IS / دفع ضريبة على الشركات "
            Case 16
                Return "Paiement par voie de role /  "
            Case 18
                Return "Contribution sociale / مساهمة إجتماعية "
            Case 19
                Return "Cotisation minimale / الحد الأدنى للمساهمة"
            Case 20
                Return "Déclaration des produits des actions, parts sociales et revenus assimilés source /   عوائد الأسهم وحصص المشاركة والدخول المعتبرة في حكمها  منشأ أجنبي "
            Case 21
                Return "Déclaration des profits de capitaux mobiliers  de Source étrangère /   إقرار الأرباح الناتجة عن رؤوس الأموال المنقولة ذات منشأ أجنبي "
            Case 22
                Return "Déclaration des profits de capitaux mobiliers (Cession de valeurs mobiliers et a /    الأرباح الناتجة عن رؤوس الأموال المنقولة"
            Case 23
                Return "Déclaration des produits de placement à revenu fixe  de Source étrangère /  إقرار بالحاصلات من التوظيفات المالية ذات الدخل الثابت "
            Case 24
                Return "Versement IS de source étrangère /  دفع ضريبة على الشركات شركات أجنبية"
            Case 25
                Return "Déclaration de Liste nominative des détenteurs d'action STE CIVILE IMMOBILIERE /   القائمة الإسمية لملاك أسهم او حصص الشركات التي يغلب عليها الطابع العقاري "
            Case 26
                Return "Versement de l'impôt forfaitaire pour les banques et holding OFF SHORE /  دفع الضريبة الثابتة للبنوك وللشركات القابضة الحرة"
            Case 27
                Return "Banque OFFSHORE : 25000 $ /  25000$ :شركات القابضة الحرة "
            Case 28
                Return "Holding OFFSHORE : 500 $ /  500$ :بنوك القابضة الحرة "
            Case 30
                Return "Etat des projets d'habitation accompagnant la liste des adhérents  /  بيان المشاريع السكنية المرافق لقائمة الأعضاء المنخرطين "
            Case 31
                ' ChrW(&H202B) and ChrW(&H202C) are the Unicode right-to-left embedding and
                ' pop-directional-formatting marks, placed around the Arabic words of this entry
                ' to control how the mixed-direction text is laid out.
                Return "Liste actualisée des membres de la coopérative  ou l'association d'habitation /  " & ChrW(&H202B) & "قائمة محينة لأعضاء التعاونية أو الجمعية السكني" & ChrW(&H202C) & "ة "
            Case 32
                Return "DECLARATION DE CESSATION TEMPORAIRE D'ACTIVITE /  إقرار بالتوقف المؤقت للنشاط"
            Case 34
                Return "Lettre d'information de reprise d'activité /     إشعار باستئناف النشاط"
            Case 33
                Return "Declaration Apport Biens Immeubles /    إقرار بالمساهمة بعقارات"
            Case 35
                Return "déclaration rectificative article 221 bis /  التصريح التصحيحي  ( المادة 221 من المدونة العامة للضرائب)"
            Case 37
                Return "Déclaration de contribution sociale de solidarité sur les bénéfices et revenus / مساهمة الإجتماعية للتضامن المترتبة على الأرباح و الدخول  "
            Case 38
                Return "Versement de contribution sociale de solidarité sur les bénéfices et revenus /  الدفع  بالمساهمة الإجتماعية للتضامن المترتبة على الأرباح و الدخول"
            Case 40
                Return "Demande d'option au régime d'incitation fiscale aux opérations de restructuratio /  طلب اختيار النظام التحفزيي لفائدة إعادة هيكلة مجموعات الشركات في طور الإنجاز"
            Case 41
                Return "Etat des changements dans la composition du groupe / بيان تغيير مكونات المجموعة"
            Case 42
                Return "Etat portant sur le groupe intégré par une société /   بيانات المجموعة التي انضمت إليها الشركة"
            Case 43
                Return "Etat des immobilisations transférées à des sociétés membre du groupe / بيان المستعقرات المحولة للشر كات الأعضاء في  المجموعة"
            Case 44
                Return "Etat des immobilisations reçues des sociétés membres du groupe /  بيان المستعقرات الواردة للشركات الأعضاء في  المجموعة "
            Case 46
                Return "Déclaration rectificative article 247-XXVII /  التصريح التصحيحي  ( المادة 247 من المدونة العامة للضرائب)"
            Case 47
                Return "Avis de versement article 247-XXVII / إشعار بالدفع (المادة 247  من المدونة العامة للضرائب)"
            Case 48
                Return "Demande d'option des sociétés de services ayant le statut CFC /   شركات الخدمات المكتسبة لصفة القطب المالي للدار البيضاء - طلب اختيار "
            Case 50
                Return "Etat des opérations de transfert des immobilisations ou de changement de leur so /  بيان عمليات تحويل المستعقرات أو تغيير مآله"
            Case 49
                Return "Avis de sortie de la société d'un groupe, retrait ou cession immobilisation à un /   إشعار بخروج شركة من المجموعة أو سحب أو تفويت أحد المستعقرات إلى شركة لا تنتمي للمجموعة"
            Case 51
                Return "Déclaration d'apport des éléments d'actif et de passif des associations de micro / إقرار مساهمة جمعيات التمويلات الصغيرة بعناصر أصولها و خصومها في شركة مساهمة"
            Case 52
                Return "Versement de l'IS au titre de la plus-value nette résultant de l'apport des élém / دفوعات الضريبة على الشركات زائد القيمة الناتج عن مساهمة جمعيات التمويلات الصغيرة بعناصر أصولها و خصومها في شركة مساهمة"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Opens FileToOpen in the shared appExcel instance and repeats until Excel opens it writable.
    ''' A read-only open, as Excel gives when the file is held by another user or process, is
    ''' closed, followed by a one-second wait and a new open. There is no retry limit or timeout, so
    ''' the call returns only once the file opens writable. An open failure, or appExcel being
    ''' Nothing, throws to the caller. The workbook is not returned; it stays open in
    ''' appExcel.Workbooks for the caller to find there.
    ''' </summary>
    Public Sub myWaitForFileOpen(ByVal FileToOpen As String)
        Dim OpenedFile As Excel.Workbook = appExcel.Workbooks.Open(FileToOpen)
        Do While OpenedFile.ReadOnly
            OpenedFile.Close()
            wait(1)
            OpenedFile = appExcel.Workbooks.Open(FileToOpen)
        Loop
    End Sub
    ''' <summary>
    ''' Pauses for about the given number of seconds while keeping the UI responsive. It sleeps in
    ''' 10 ms slices and calls DoEvents after each, so window messages, clicks and timers are
    ''' processed during the wait, and event handlers can run before it returns. The loop runs
    ''' seconds * 100 + 1 times, so wait(1) makes 101 slices, a little over one second. The Double
    ''' bound is converted to the Integer loop type, so fractions of a slice are rounded away.
    ''' </summary>
    Public Sub wait(seconds As Double)
        For i As Integer = 0 To seconds * 100
            System.Threading.Thread.Sleep(10)
            System.Windows.Forms.Application.DoEvents()
        Next
    End Sub
    ''' <summary>
    ''' Has no Try, so an IO error while deleting reaches the caller.
    ''' Delete_new_belvibex_declaration_cfg deletes the same file but ignores errors.
    ''' </summary>
    Public Sub Delete_new_belvibex_declaration()
        Dim NouveauConfigFile As String = "C:\Users\Public\belviBex\Nouveau\new_belvibex_declaration.cfg"
        If System.IO.File.Exists(NouveauConfigFile) Then
            System.IO.File.Delete(NouveauConfigFile)
        End If
    End Sub
    ''' <summary>
    ''' Returns without notice both when the file is absent and when the delete fails. A caller that
    ''' needs the file gone has to check File.Exists afterwards.
    ''' </summary>
    Public Sub Delete_new_belvibex_declaration_cfg()
        Try
            If System.IO.File.Exists("C:\Users\Public\belviBex\Nouveau\new_belvibex_declaration.cfg") Then
                System.IO.File.Delete("C:\Users\Public\belviBex\Nouveau\new_belvibex_declaration.cfg")
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for importedi_belvibex_declaration.cfg in the Nouveau folder: an absent file
    ''' and a failed delete both return without notice.
    ''' </summary>
    Public Sub Delete_importedi_belvibex_declaration_cfg()
        Try
            If System.IO.File.Exists("C:\Users\Public\belviBex\Nouveau\importedi_belvibex_declaration.cfg") Then
                System.IO.File.Delete("C:\Users\Public\belviBex\Nouveau\importedi_belvibex_declaration.cfg")
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The shortcut file is ShortCutPath &amp; "\" &amp; ShortCutName &amp; ".lnk". Save writes
    ''' over an existing shortcut with the same name. WindowStyle 1 opens the target in a normal
    ''' window. Returns True once saved, and False on any error.
    ''' </summary>
    Public Function CreateShortCut(TargetName As String, ShortCutPath As String, ShortCutName As String) As Boolean
        Try
            Dim wsh As Object
            Dim oShellLink As Object
            ' Late binding through Object lets the WScript.Shell COM object be used without a
            ' reference to its type library. Member names such as CreateShortcut and Save are
            ' resolved only at run time, so a misspelt member surfaces as a caught exception
            ' rather than as a compile error.
            wsh = CreateObject("WScript.Shell")
            ' The & and + operators both concatenate here because every operand is a string.
            oShellLink = wsh.CreateShortcut(ShortCutPath & "\" + ShortCutName + ".lnk")
            oShellLink.TargetPath = TargetName
            oShellLink.WindowStyle = 1
            oShellLink.Save()
            CreateShortCut = True
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Resolves a .lnk file to the path it points to through the Shell32 COM object. The path is
    ''' made absolute against the current directory, its folder is opened as a shell namespace, the
    ''' item is looked up by file name in that folder and its link data is read. Any failure, such
    ''' as a missing folder or file or an item that is not a shortcut, is caught and gives "".
    ''' </summary>
    Public Function GetShortCutTarget(ByVal lnkPath As String) As String
        Try
            Dim shl As New Shell32.Shell
            lnkPath = System.IO.Path.GetFullPath(lnkPath)
            Dim dir As Shell32.Folder = shl.NameSpace(System.IO.Path.GetDirectoryName(lnkPath))
            Dim itm As Shell32.FolderItem = dir.Items.Item(System.IO.Path.GetFileName(lnkPath))
            Dim lnk As Shell32.ShellLinkObject = itm.GetLink
            Return lnk.Target.Path
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Does the same lookup as GetShortCutTarget with two differences: the path is used as given,
    ''' without GetFullPath, and the item is found with ParseName. ParseName yields Nothing for a
    ''' missing file, so that case returns String.Empty without an exception. A folder that cannot
    ''' be opened makes NameSpace return Nothing, and the resulting failure on ParseName is caught,
    ''' giving "".
    ''' </summary>
    Function GetTargetUrlFile(ByVal shortcutFilename As String) As String
        Try
            Dim pathOnly As String = System.IO.Path.GetDirectoryName(shortcutFilename)
            Dim filenameOnly As String = System.IO.Path.GetFileName(shortcutFilename)
            Dim shell As Shell32.Shell = New Shell32.Shell()
            Dim folder As Shell32.Folder = shell.NameSpace(pathOnly)
            Dim folderItem As Shell32.FolderItem = folder.ParseName(filenameOnly)
            If folderItem IsNot Nothing Then
                Dim link As Shell32.ShellLinkObject = CType(folderItem.GetLink, Shell32.ShellLinkObject)
                ' ShellLinkObject.Path is the target path stored in the link.
                Return link.Path
            End If
            Return String.Empty
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Module
