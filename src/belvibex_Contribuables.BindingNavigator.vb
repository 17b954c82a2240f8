Imports System.IO
Imports System.Management
Imports System.Net
Imports System.Runtime.CompilerServices
Imports System.Security.Cryptography
Imports System.Text
Imports System.Web.Services

Partial Public Class belvibex_Contribuables
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Commits the pending edit, tidies each row, makes each taxpayer's dossier folders and path
    ''' file, then writes the dataset with passwords encrypted only during the write. The dirty flag
    ''' is cleared only when WriteXml returns; if it throws, the exception leaves after the Finally
    ''' and the flag stays set.
    ''' </summary>
    Private Sub BindingNavigatorSave_Click(sender As Object, e As EventArgs) Handles BindingNavigatorSave.Click
        ' Validate and EndEdit push the cell still being edited into its DataRow; without them the
        ' loops below would miss the last change.
        Me.Validate()
        Me.ContribuablesBindingSource.EndEdit()

        For Each DRow As DataRow In Contribuables.Contribuables.Rows
            ' A blank RaisonSociale is built from the name fields, e.g. Nom "X" and Prenom "Y"
            ' give "X Y".
            If Len(Trim(DRow("RaisonSociale").ToString)) = 0 Then DRow("RaisonSociale") = DRow("Nom") & " " & DRow("Prenom")
            ' Only a numeric IF_Num that starts with 0 is rewritten, through Long, which drops the
            ' leading zeros: "00457" becomes "457", while "0A12" stays as typed.
            If Microsoft.VisualBasic.Left(Trim(DRow("IF_Num").ToString), 1) = "0" AndAlso IsNumeric(Trim(DRow("IF_Num").ToString)) Then DRow("IF_Num") = CType(Trim(DRow("IF_Num").ToString), Long).ToString
            ' The Try covers one row: a blank or non-numeric IF_Num makes the Long conversion
            ' throw, so that row gets no dossier folders or path file and the loop moves on.
            Try
                If Not Directory.Exists("C:\Users\Public\belviBex") Then Directory.CreateDirectory("C:\Users\Public\belviBex")
                If Not Directory.Exists("C:\Users\Public\belviBex\Parameters") Then Directory.CreateDirectory("C:\Users\Public\belviBex\Parameters")
                If Not Directory.Exists("C:\Users\Public\belviBex\Dossiers") Then Directory.CreateDirectory("C:\Users\Public\belviBex\Dossiers")
                ' Only an IF number above zero gets its folder tree under Dossiers\IF_<n>, named
                ' from the normalised number, so "00457" lands in IF_457.
                If Trim(CType(Trim(DRow("IF_Num").ToString), Long).ToString) > 0 Then
                    If Not Directory.Exists("C:\Users\Public\belviBex\Dossiers\IF_" & CType(Trim(DRow("IF_Num").ToString), Long).ToString & "\Parameters") Then Directory.CreateDirectory("C:\Users\Public\belviBex\Dossiers\IF_" & CType(Trim(DRow("IF_Num").ToString), Long).ToString & "\Parameters")
                    If Not Directory.Exists("C:\Users\Public\belviBex\Dossiers\IF_" & CType(Trim(DRow("IF_Num").ToString), Long).ToString & "\Declarations") Then Directory.CreateDirectory("C:\Users\Public\belviBex\Dossiers\IF_" & CType(Trim(DRow("IF_Num").ToString), Long).ToString & "\Declarations")
                    If Not Directory.Exists("C:\Users\Public\belviBex\Dossiers\IF_" & CType(Trim(DRow("IF_Num").ToString), Long).ToString & "\Reporting") Then Directory.CreateDirectory("C:\Users\Public\belviBex\Dossiers\IF_" & CType(Trim(DRow("IF_Num").ToString), Long).ToString & "\Reporting")
                    If Not Directory.Exists("C:\Users\Public\belviBex\Dossiers\IF_" & CType(Trim(DRow("IF_Num").ToString), Long).ToString & "\Recents") Then Directory.CreateDirectory("C:\Users\Public\belviBex\Dossiers\IF_" & CType(Trim(DRow("IF_Num").ToString), Long).ToString & "\Recents")
                End If
                ' With Repertoire blank, any path file already written for this number is left as
                ' it is.
                If Len(Trim(DRow("Repertoire").ToString)) > 0 Then
                    Dim fichier As String = "C:\Users\Public\belviBex\Dossiers\" & "IF_" & CType(Trim(DRow("IF_Num").ToString), Long).ToString() & "\Parameters\" & "fullpath_belvibex_declaration.cfg"
                    If File.Exists(fichier) Then File.Delete(fichier)
                    Dim FI As New StreamWriter(fichier, False)
                    ' The word belvibex, in any case, is stored as lowercase "belvibex" with no
                    ' backslash; any other folder gets one trailing backslash, so "D:\Decl" and
                    ' "D:\Decl\" both give "D:\Decl\".
                    If CType(DRow("Repertoire").ToString.ToLower, String) = "belvibex" Then
                        FI.Write("belvibex")
                    Else
                        FI.Write(DRow("Repertoire") & IIf(Microsoft.VisualBasic.Right(CType(DRow("Repertoire"), String), 1) <> "\", "\", ""))
                    End If
                    FI.Close()
                End If
            Catch ex As Exception
            End Try

        Next

        ' Passwords stay in clear text in the dataset while the form is open; only the XML file
        ' holds the Base64 ciphertext.
        For Each DRow As DataRow In Contribuables.Contribuables.Rows
            DRow("Password") = Encrypt(DRow("Password").ToString)
        Next
        Try
            Contribuables.WriteXml(xlmDataBaseData_Contribuables)
        Finally
            ' Restores clear text even when WriteXml fails, so the grid never shows ciphertext and
            ' a later save never encrypts twice.
            For Each DRow As DataRow In Contribuables.Contribuables.Rows
                DRow("Password") = Decrypt(DRow("Password").ToString)
            Next
        End Try
        IsDatasetModified_Contribuables = False
    End Sub
    ''' <summary>
    ''' Asks only when the dirty flag is set: No discards and closes, Yes saves and closes, and
    ''' Cancel matches no case, so the form stays open.
    ''' </summary>
    Private Sub BindingNavigatorClose_Click(sender As Object, e As EventArgs) Handles BindingNavigatorClose.Click
        If IsDatasetModified_Contribuables Then
            Select Case MsgBox("Enregistrer les modifications ?", MsgBoxStyle.YesNoCancel, "belviBex")
                Case MsgBoxResult.No
                    IsDatasetModified_Contribuables = False
                    Me.Close()
                Case MsgBoxResult.Yes
                    ' Unlike the Save button, this path skips row tidying and the folder and path
                    ' file writes, and leaves the dirty flag set.
                    Me.Validate()
                    Me.ContribuablesBindingSource.EndEdit()

                    For Each DRow As DataRow In Contribuables.Contribuables.Rows
                        DRow("Password") = Encrypt(DRow("Password").ToString)
                    Next

                    Try
                        Contribuables.WriteXml(xlmDataBaseData_Contribuables)
                    Finally
                        For Each DRow As DataRow In Contribuables.Contribuables.Rows
                            DRow("Password") = Decrypt(DRow("Password").ToString)
                        Next
                    End Try
                    Me.Close()
            End Select
        Else
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Opens Explorer with the dataset's XML file selected; when the file does not exist nothing
    ''' happens.
    ''' </summary>
    Private Sub BindingNavigatorAccessXmlFile_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAccessXmlFile.Click
        If My.Computer.FileSystem.FileExists(xlmDataBaseData_Contribuables) Then
            Dim x As Integer = Shell("explorer /select, """ & xlmDataBaseData_Contribuables & """", vbNormalFocus)
        End If
    End Sub
    ''' <summary>
    ''' Appends one session record to a hidden file beside the executable; when the session service
    ''' answers, sends every queued record in file order and deletes the file. Records written
    ''' offline wait for a later call. The outer Catch swallows every error.
    ''' </summary>
    Private Function belvibex_connexion_a(ByVal string_module As String, ByVal string_operation As String, ByVal string_declarantif As String, ByVal string_declarantname As String) As Boolean
        Try
            Dim string_version As String = Replace(My.Application.Info.Version.ToString, ".", "")
            ' Key:value pairs joined by ";" and closed by ";EndOfLine"; the parser below finds
            ' each value by the name of the following key, so this key order must be kept.
            Dim belvibex_connexion As String = ("string_ucsn:" & (string_ucsn() & (";string_datime:" & (Now.ToString() & (";string_module:" & (string_module & (";string_version:" & (string_version & (";string_operation:" & (string_operation & (";string_declarantif:" & (string_declarantif & (";string_declarantname:" & (string_declarantname & ";EndOfLine"))))))))))))))
            Dim belvibex_sessions = (Application.StartupPath & "\belvibex_connex.txt")
            Dim FI As StreamWriter
            If File.Exists(belvibex_sessions) = False Then
                FI = File.CreateText(belvibex_sessions)
                File.SetAttributes(belvibex_sessions, FileAttributes.Hidden)
            Else
                File.SetAttributes(belvibex_sessions, FileAttributes.Hidden)
                FI = File.AppendText(belvibex_sessions)
            End If
            FI.WriteLine(belvibex_connexion)
            FI.Flush()
            FI.Close()
            If IsConnected() Then
                Dim belvibex_metasessions As New belviBex.belvibex_connexions.belvibex_sessions()
                Dim testFile As StreamReader = File.OpenText(belvibex_sessions)
                While testFile.Peek >= 0
                    belvibex_connexion = testFile.ReadLine()
                    ' Mid's third argument is a length, but it gets the next key's position, never
                    ' shorter than the value plus the marker searched next; the second Mid cuts
                    ' there. For "string_ucsn:ABC;string_datime:..." the first Mid starts after
                    ' the 12-character key and yields "ABC;string_dati", where ";string_dati" is
                    ' found at 4, leaving "ABC".
                    Dim belvibex_user As String = Mid(belvibex_connexion, InStr(belvibex_connexion, "string_ucsn:") + Len("string_ucsn:"), InStr(belvibex_connexion, ";string_datime:") - 1)
                    belvibex_user = Mid(belvibex_user, 1, InStr(belvibex_user, ";string_dati") - 1)
                    Dim belvibex_datime As String = Mid(belvibex_connexion, InStr(belvibex_connexion, "string_datime:") + Len("string_datime:"), InStr(belvibex_connexion, ";string_module:") - 1)
                    belvibex_datime = Mid(belvibex_datime, 1, InStr(belvibex_datime, ";string_module:") - 1)
                    Dim belvibex_module As String = Mid(belvibex_connexion, InStr(belvibex_connexion, "string_module:") + Len("string_module:"), InStr(belvibex_connexion, ";string_version:") - 1)
                    belvibex_module = Mid(belvibex_module, 1, InStr(belvibex_module, ";string_version:") - 1)
                    Dim belvibex_version As String = Mid(belvibex_connexion, InStr(belvibex_connexion, "string_version:") + Len("string_version:"), InStr(belvibex_connexion, ";string_operation:") - 1)
                    belvibex_version = Mid(belvibex_version, 1, InStr(belvibex_version, ";string_operation:") - 1)
                    Dim belvibex_operation As String = Mid(belvibex_connexion, InStr(belvibex_connexion, "string_operation:") + Len("string_operation:"), InStr(belvibex_connexion, ";string_declarantif") - 1)
                    belvibex_operation = Mid(belvibex_operation, 1, InStr(belvibex_operation, ";string_declarantif") - 1)
                    Dim belvibex_declarantif As String = Mid(belvibex_connexion, InStr(belvibex_connexion, "string_declarantif:") + Len("string_declarantif:"), InStr(belvibex_connexion, ";string_declarantname:") - 1)
                    belvibex_declarantif = Mid(belvibex_declarantif, 1, InStr(belvibex_declarantif, ";string_declarantname:") - 1)
                    Dim belvibex_declarantname As String = Mid(belvibex_connexion, InStr(belvibex_connexion, "string_declarantname:") + Len("string_declarantname:"), InStr(belvibex_connexion, ";EndOfLine") - 1)
                    belvibex_declarantname = Mid(belvibex_declarantname, 1, InStr(belvibex_declarantname, ";EndOfLine") - 1)
                    ' The declarant name is cut to 100 characters before it is sent.
                    belvibex_declarantname = Microsoft.VisualBasic.Left(belvibex_declarantname, 100)
                    ' Each line is sent on its own; if one send throws, the Catch ends the method
                    ' before the delete, so the whole file, lines already sent included, stays for
                    ' the next call.
                    belvibex_metasessions.belvibex_a(belvibex_user, belvibex_datime, belvibex_module, belvibex_version, belvibex_operation, belvibex_declarantif, belvibex_declarantname, "SERVICE_KEY_PLACEHOLDER")
                End While
                belvibex_metasessions = Nothing
                testFile.Close()
                File.Delete(belvibex_sessions)
            End If
        Catch ex As Exception
        End Try
    End Function
    Private Function CheckForInternetConnection() As Boolean
        Try
            Using client = New WebClient()
                Using stream = client.OpenRead("https://www.google.com")
                    Return True
                End Using
            End Using
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' True only when the service's check returns True; a failure to build the proxy or reach the
    ''' service gives False.
    ''' </summary>
    Private Function IsConnected() As Boolean
        Try
            Dim belvibex_metasessions As New belviBex.belvibex_connexions.belvibex_sessions()
            If belvibex_metasessions.belvibex_check("SERVICE_KEY_PLACEHOLDER") = True Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Machine identifier from the BIOS serial through WMI. Filler serials such as "To be filled by
    ''' O.E.M." or all zeros like "0000" become "....."; one containing "1234567890" is replaced by
    ''' the CPU identifier. With several BIOS objects the last wins.
    ''' </summary>
    Private Function string_ucsn() As String
        Try
            Dim NIC() As Net.NetworkInformation.NetworkInterface = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            Dim query As New System.Management.SelectQuery("Win32_bios")
            Dim search As New System.Management.ManagementObjectSearcher(query)
            Dim info As New System.Management.ManagementObject
            string_ucsn = "....."
            For Each info In search.Get()
                string_ucsn = CType(info("serialnumber").ToString, String)
                string_ucsn = IIf(string_ucsn.Contains("None") Or string_ucsn.Contains("Parallels") Or string_ucsn.Contains("OEM_Serial") Or string_ucsn.Contains("System Serial Number") Or string_ucsn.Contains("To be filled by O.E.M.") Or string_ucsn.Contains("1 or 1=1") Or Len(Replace(string_ucsn, "0", "")) = 0, ".....", string_ucsn)
                string_ucsn = IIf(string_ucsn.Contains("1234567890") Or string_ucsn.ToString.Trim = "", string_CpuId(), string_ucsn)
            Next
            info = Nothing
            search = Nothing
            query = Nothing
            NIC = Nothing
        Catch ex As Exception
            ' When WMI fails, the identifier comes from the first line of belvibex.cfg from its
            ' third character, up to 200 characters, or "....." if unreadable; the error is still
            ' shown.
            Try
                Dim fLines() As String = System.IO.File.ReadAllLines("C:\Users\Public\belviBex\Parameters\belvibex.cfg")
                string_ucsn = Mid(fLines(0), 3, 200)
                fLines = Nothing
            Catch
                string_ucsn = "....."
            End Try
            Dim st As New StackTrace(ex, True)
            MsgBox(ex.Message & vbNewLine & "Error in " & ProcedureId(System.Reflection.MethodBase.GetCurrentMethod().Name) & "/" & st.GetFrame(0).GetFileLineNumber().ToString())
        End Try
    End Function
    ''' <summary>
    ''' Late-bound WMI query that joins every ProcessorId with ", " behind "CPU_": processors "A"
    ''' and "B" give "CPU_A, B", none gives "CPU_". Any failure returns ".....".
    ''' </summary>
    Private Function string_CpuId() As String
        Try
            Dim ComputerName As String = "."
            Dim wmi = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & ComputerName & "\root\cimv2")
            Dim Processors = wmi.ExecQuery("Select * from Win32_Processor")
            Dim cpuInfo = ""
            For Each Processor In Processors
                cpuInfo = cpuInfo & ", " & Processor.ProcessorId
            Next
            If cpuInfo.Length > 0 Then
                cpuInfo = cpuInfo.Substring(2)
            End If
            string_CpuId = ("CPU_" & cpuInfo)
        Catch
            Return "....."
        End Try
    End Function
    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Par la source : sous Mono, retirer la ligne de la grille laisse l'enregistrement dans la table
        Me.ContribuablesBindingSource.RemoveCurrent()
        ' Marks the dataset dirty so that Fermer asks to save; the row leaves the XML file only on
        ' the next save.
        IsDatasetModified_Contribuables = True
    End Sub
    ''' <summary>
    ''' Empty text comes back unchanged; other text is taken as UTF-16, AES-encrypted and returned
    ''' as Base64. Key and IV come from one Rfc2898DeriveBytes over the passphrase (tatouty, or a
    ''' built-in one when empty) and a fixed salt, read as 32 then 16 bytes; Decrypt must match all
    ''' of these, or stored passwords become unreadable.
    ''' </summary>
    Private Function Encrypt(clearText As String) As String
        If clearText = "" Then
            Encrypt = clearText
        Else
            Dim EncryptionKey As String = IIf(tatouty = "", "ENCRYPTION_KEY_PLACEHOLDER", tatouty)
            Dim clearBytes As Byte() = Encoding.Unicode.GetBytes(clearText)
            Using encryptor As Aes = Aes.Create()
                Dim pdb As New Rfc2898DeriveBytes(EncryptionKey, New Byte() {&H0, &H0, &H0, &H0, &H0, &H0, &H0,
                 &H0, &H0, &H0, &H0, &H0, &H0})
                encryptor.Key = pdb.GetBytes(32)
                encryptor.IV = pdb.GetBytes(16)
                Using ms As New MemoryStream()
                    Using cs As New CryptoStream(ms, encryptor.CreateEncryptor(), CryptoStreamMode.Write)
                        cs.Write(clearBytes, 0, clearBytes.Length)
                        ' Closing the CryptoStream writes the final padded block into ms; ToArray
                        ' before it would miss that block.
                        cs.Close()
                    End Using
                    clearText = Convert.ToBase64String(ms.ToArray())
                End Using
            End Using
            Encrypt = clearText
        End If
    End Function
    ''' <summary>
    ''' Reverses Encrypt with the same key derivation; text that is not Base64 makes
    ''' FromBase64String throw, and nothing here catches it.
    ''' </summary>
    Private Function Decrypt(cipherText As String) As String
        ' Un mot de passe vide reste vide, comme dans Encrypt (sous Mono, un bloc vide ne se déchiffre pas)
        If cipherText = "" Then Return cipherText
        Dim EncryptionKey As String = IIf(tatouty = "", "ENCRYPTION_KEY_PLACEHOLDER", tatouty)
        Dim cipherBytes As Byte() = Convert.FromBase64String(cipherText)
        Using encryptor As Aes = Aes.Create()
            Dim pdb As New Rfc2898DeriveBytes(EncryptionKey, New Byte() {&H0, &H0, &H0, &H0, &H0, &H0, &H0,
             &H0, &H0, &H0, &H0, &H0, &H0})
            encryptor.Key = pdb.GetBytes(32)
            encryptor.IV = pdb.GetBytes(16)
            Using ms As New MemoryStream()
                Using cs As New CryptoStream(ms, encryptor.CreateDecryptor(), CryptoStreamMode.Write)
                    cs.Write(cipherBytes, 0, cipherBytes.Length)
                    cs.Close()
                End Using
                cipherText = Encoding.Unicode.GetString(ms.ToArray())
            End Using
        End Using
        Decrypt = cipherText
    End Function

    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        IsDatasetModified_Contribuables = True
    End Sub
End Class
