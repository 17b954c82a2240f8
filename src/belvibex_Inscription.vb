' A registration form for the belviBex service. On load it checks that the service answers, asks
' whether this machine is already registered, and if so fills the fields from the stored record
' and switches the form from add mode to update mode. The machine key sent with add and lookup
' calls comes from string_ucsn: the BIOS serial number, or the processor ids when the serial is a
' known dummy value. Every service call first sets the process-wide ServicePointManager settings.
' Failures are shown in a message box instead of being raised.
Imports System.Net
Imports System.IO
Imports System.Management
Imports System.Text.RegularExpressions
Imports belviBex.belvibex_connexions

Public Class belvibex_Inscription

    ''' <summary>
    ''' The ProcedureName argument is not read. The result is assigned before the conditional
    ''' Return, so the caller gets "00000" whether or not TraceError is defined.
    ''' </summary>
    Private Function ProcedureId(ByVal ProcedureName As String) As String
        ProcedureId = "00000"
#If Not TraceError Then
        Return ProcedureId
#End If
    End Function
    ''' <summary>
    ''' Registers a new user. The form closes only when belvibex_user_a reports success. On an
    ''' invalid address it stays open with the address left as typed.
    ''' </summary>
    Private Sub Envoyer_Button_Click(sender As Object, e As EventArgs) Handles Envoyer_Button.Click
        Try
            If Trim(TextBox_email.Text) <> "" Then
                If Not EstUnMailValide(TextBox_email.Text) Then
                    MsgBox(String.Format("email incorrect : {0}", TextBox_email.Text), MsgBoxStyle.Critical)
                Else
                    If belvibex_user_a() Then 'Add user
                        Me.Close()
                    End If
                End If
            Else
                MsgBox("Le champs adresse mail est vide.", MsgBoxStyle.Critical)
                TextBox_email.Focus()
            End If
        Catch ex As Exception
            ' The line number comes from the first frame of the exception's trace. It reads 0 when
            ' no debug symbols are deployed, so the message becomes "Error in 00000/0".
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Updates an existing record keyed by TextBox_id. The load fills that id after the service
    ''' confirms this machine is registered.
    ''' </summary>
    Private Sub Save_Boutton_Click(sender As Object, e As EventArgs) Handles Save_Boutton.Click
        Try
            If Trim(TextBox_email.Text) <> "" Then
                If Not EstUnMailValide(TextBox_email.Text) Then
                    MsgBox(String.Format("email incorrect : {0}", TextBox_email.Text), MsgBoxStyle.Critical)
                    TextBox_email.Focus()
                Else
                    If belvibex_user_u() Then
                        Me.Close()
                    End If
                End If
            Else
                MsgBox("Le champs adresse mail est vide.", MsgBoxStyle.Critical)
                TextBox_email.Focus()
            End If
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Needs the service check to pass. Otherwise it tells the user to connect and closes the form
    ''' before it is used.
    ''' </summary>
    Private Sub belvibex_Inscription_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If IsConnected() Then
                If belvibex_user_v() = 1 Then
                    MsgBox("Vous êtes dèjà inscrits à belviBex.", MsgBoxStyle.Information)
                    ' Disables add mode so an already registered machine cannot register twice.
                    ' Saving goes through Save_Boutton instead.
                    Envoyer_Button.Enabled = False
                    ' Get user
                    Dim session As New belvibex_sessions
                    Dim reponse As String = session.belvibex_userr(string_ucsn, "SERVICE_KEY_PLACEHOLDER")
                    Dim id As String
                    Dim email As String
                    Dim nom As String
                    Dim prenom As String
                    Dim fonction As String
                    Dim societe As String

                    ' Each field is cut from its marker up to the next marker, then removed from
                    ' reponse, so the following marker always sits at position 1. This makes "next
                    ' marker position - 1" a correct length only if the reply starts with "/id:".
                    ' For example, "/id:7/email:..." gives InStr 1 and 6, so length 5, the segment
                    ' "/id:7" and id "7".
                    id = Mid$(reponse, InStr(reponse, "/id:"), InStr(reponse, "/email:") - 1)
                    reponse = Replace(reponse, id, "")
                    id = Replace(id, "/id:", "")
                    email = Mid$(reponse, InStr(reponse, "/email:"), InStr(reponse, "/nom:") - 1)
                    reponse = Replace(reponse, email, "")
                    email = Replace(email, "/email:", "")
                    nom = Mid$(reponse, InStr(reponse, "/nom:"), InStr(reponse, "/prenom:") - 1)
                    reponse = Replace(reponse, nom, "")
                    nom = Replace(nom, "/nom:", "")
                    prenom = Mid$(reponse, InStr(reponse, "/prenom:"), InStr(reponse, "/fonction:") - 1)
                    reponse = Replace(reponse, prenom, "")
                    prenom = Replace(prenom, "/prenom:", "")
                    fonction = Mid$(reponse, InStr(reponse, "/fonction:"), InStr(reponse, "/societe:") - 1)
                    reponse = Replace(reponse, fonction, "")
                    fonction = Replace(fonction, "/fonction:", "")
                    ' The last field ends at the "/End." terminator. "/societe:S/End." gives
                    ' length 10, the segment "/societe:S" and societe "S".
                    societe = Mid$(reponse, InStr(reponse, "/societe:"), InStr(reponse, "/End.") - 1)
                    societe = Replace(societe, "/societe:", "")

                    TextBox_id.Text = id
                    TextBox_email.Text = email
                    TextBox_nom.Text = nom
                    TextBox_prenom.Text = prenom
                    TextBox_fonction.Text = fonction
                    TextBox_societe.Text = societe

                    Save_Boutton.Enabled = True
                End If
            Else
                MsgBox("Connectez-vous à internet pour vous inscrire à belviBex.", MsgBoxStyle.Critical)
                Me.Close()
            End If
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' When the WMI query fails, it falls back to the first line of the local cfg file from its
    ''' third character, up to 200 characters. If that read also fails, it uses ".....". Callers get
    ''' the result even after the error message is shown.
    ''' </summary>
    Private Function string_ucsn() As String
        ' Builds unique computer machine syber name from serial number plus network adapter address
        Dim NICs() As System.Net.NetworkInformation.NetworkInterface ' Network cards like WiFi and Ethernet cards
        Dim str_cs As String

        Try
            ' Get network card
            NICs = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            ' Serial number
            Dim query As SelectQuery = New SelectQuery("Win32_bios")
            Dim search As ManagementObjectSearcher = New ManagementObjectSearcher(query)
            Dim info As ManagementObject = New ManagementObject()
            str_cs = "....."                'commence par un N° undefined
            ' With several BIOS objects, the last one's serial is kept.
            For Each info In search.Get()
                str_cs = info("serialnumber").ToString
                ' Generic vendor fill-in serials, and serials made only of zeros (an empty serial
                ' included), are replaced by ".....".
                str_cs = IIf(str_cs.Contains("None") Or str_cs.Contains("Parallels") _
                             Or str_cs.Contains("OEM_Serial") Or str_cs.Contains("System Serial Number") _
                             Or str_cs.Contains("To be filled by O.E.M.") Or str_cs.Contains("1 or 1=1") _
                             Or Len(Replace(str_cs, "0", "")) = 0, ".....", str_cs) 'undefined
                ' IIf evaluates both branches, so string_CpuId runs its WMI processor query on
                ' every iteration even when the serial is kept. The CPU id is used only for a
                ' serial containing "1234567890" or made of whitespace, since an empty serial
                ' already became "....." above.
                str_cs = IIf(str_cs.Contains("1234567890") Or str_cs.ToString().Trim = "", string_CpuId, str_cs)
            Next
            info = Nothing
            search = Nothing
            query = Nothing
            NICs = Nothing
        Catch ex As Exception
            Try
                Dim SysDefAll() As String = IO.File.ReadAllLines("C:\Users\Public\belviBex\Parameters\belvibex.cfg")
                str_cs = Mid$(SysDefAll(0), 3, 200)
                SysDefAll = Nothing
            Catch exxx As Exception
                str_cs = "....."
            End Try
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
        Return str_cs
    End Function
    ''' <summary>
    ''' Late-bound COM calls through Object, which only compile with Option Strict Off. Any failure
    ''' yields ".....", the same value used for an unknown serial.
    ''' </summary>
    Private Function string_CpuId() As String
        ' Uses uc win32_Processor from WMI (Windows Management Instrumentation)
        Dim CPUInfo As String
        Dim ComputerName As String
        Dim objWMIService As Object
        Dim objItems As Object
        Dim objItem As Object
        Dim cpus As String

        Try
            ComputerName = "."  '  localComputer
            objWMIService = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" _
                                & ComputerName & "\root\cimv2")
            objItems = objWMIService.ExecQuery("Select * from Win32_Processor")
            cpus = ""
            For Each objItem In objItems
                ' Each id is prefixed with ", " and Substring(2) drops the first prefix. Two
                ' processors "A" and "B" give "CPU_A, B", and no processors gives "CPU_".
                cpus = cpus & ", " & objItem.ProcessorId
            Next
            If cpus.Length > 0 Then cpus = cpus.Substring(2)
            CPUInfo = "CPU_" & cpus
        Catch ex As Exception
            CPUInfo = "....."   ' undefined id
        End Try

        Return CPUInfo
    End Function
    ''' <summary>
    ''' Any exception, including timeouts, DNS errors and HTTP errors, maps to False. Success only
    ''' needs the response stream to open.
    ''' </summary>
    Private Function CheckForInternetConnection() As Boolean
        Try
            Using client = New WebClient()
                Using stream = client.OpenRead("https://www.google.com/")
                    Return True
                End Using
            End Using
        Catch
            Return False
        End Try
    End Function
    Private Function IsConnected() As Boolean
        Try
            ' These settings are global to the process. Each service function sets them again, so
            ' correctness does not depend on which call runs first.
            ServicePointManager.Expect100Continue = True
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim session As New belvibex_sessions  '----------------------> connexion
            ' The result is exactly what belvibex_check returns. An exception shows the message
            ' and counts as not connected.
            If session.belvibex_check("SERVICE_KEY_PLACEHOLDER") Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
            Return False
        End Try
    End Function

    Private Function belvibex_user_v() As Integer
        ' check user
        Try
            ServicePointManager.Expect100Continue = True
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim session As New belvibex_sessions  '----------------------> connexion
            ' If an exception is raised, the function returns the default 0 and registration is
            ' disabled, so the load cannot offer a second registration.
            belvibex_user_v = session.belvibex_userv(string_ucsn, "SERVICE_KEY_PLACEHOLDER")
            session = Nothing
            Return belvibex_user_v  ' 0 = No user ; 1 = user
        Catch ex As Exception
            ' The lookup failed, so registration is blocked for this session, just as when a user
            ' already exists.
            Envoyer_Button.Enabled = False
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Sends the machine key with the form fields. If the call throws, the Boolean result stays
    ''' False and the form remains open.
    ''' </summary>
    Private Function belvibex_user_a() As Boolean
        Try
            ServicePointManager.Expect100Continue = True
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim session As New belvibex_sessions  '----------------------> connexion
            belvibex_user_a = session.belvibex_usera(string_ucsn, TextBox_email.Text, TextBox_nom.Text, TextBox_prenom.Text, TextBox_fonction.Text, TextBox_societe.Text, "SERVICE_KEY_PLACEHOLDER")
            session = Nothing
            Return belvibex_user_a
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Keyed by the stored id, not by the machine key. If the call throws, the result stays False.
    ''' </summary>
    Private Function belvibex_user_u() As Boolean
        Try
            ServicePointManager.Expect100Continue = True
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim session As New belvibex_sessions  '----------------------> connexion
            belvibex_user_u = session.belvibex_useru(TextBox_id.Text, TextBox_email.Text, TextBox_nom.Text, TextBox_prenom.Text, TextBox_fonction.Text, TextBox_societe.Text, "SERVICE_KEY_PLACEHOLDER")
            session = Nothing
            Return belvibex_user_u
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Function
    Private Function EstUnMailValide(ByVal email As String) As Boolean
        Try
            Dim EmailAddressRegEx As New Regex("^(?!\.)(""([^""\r\\]|\\[""\r\\])*""|" & "([-a-z0-9!#$%&'*+/=?^_`{|}~]|(?<!\.)\.)*)(?<!\.)" & "@[a-z0-9][\w\.-]*[a-z0-9]\.[a-z][a-z\.]*[a-z]$", _
                                               RegexOptions.IgnoreCase)
            ' No Else branch is needed, because the Boolean result already defaults to False for a
            ' non-match or an exception.
            If EmailAddressRegEx.IsMatch(email) Then
                Return True
            End If
        Catch ex As Exception
            Dim st As StackTrace = New StackTrace(ex, True)
            MsgBox(ex.Message & vbCrLf & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber.ToString)
        End Try
    End Function
End Class
