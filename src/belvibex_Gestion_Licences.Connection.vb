' Gives the form connectivity checks that reduce every outcome to a yes/no answer: one opens a
' public web page, the other asks a session service to validate a key. Any exception in either
' becomes False.
Imports System.IO
Imports System.Deployment.Application
Imports System.Net
Imports Ionic
Imports System.Threading

Partial Public Class belvibex_Gestion_Licences
    Inherits System.Windows.Forms.Form

    Private Function ProcedureId(ByVal ProcedureName As String) As String
        ' The argument is ignored, so every call returns "0".
        ProcedureId = "0"
    End Function

    Private Function CheckForInternetConnection() As Boolean
        Try
            Using client = New WebClient()
                ' Opening the stream is enough to count as online; it is closed unread.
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
            Net.ServicePointManager.Expect100Continue = True
            ' Setting this changes TLS for every later request in the process, not just this one.
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

            Dim connexionBelvibex As New belvibex_connexions.belvibex_sessions

            'set sur 3 secondes
            connexionBelvibex.Timeout = 3000

            If connexionBelvibex.belvibex_check("YOUR_SESSION_CHECK_KEY") = True Then
                IsConnected = True
            Else
                IsConnected = False
            End If
        Catch ex As Exception
            ' A timeout past the 3000 ms limit lands here too.
            Return False
        End Try
    End Function
End Class
