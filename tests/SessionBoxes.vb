''' <summary>
''' Pour les formulaires du service de sessions : l'identifiant machine (ligne 1 de belvibex.cfg, lue
''' à partir du 3e caractère quand WMI échoue) et les boîtes de message, fermées pendant une action
''' et rendues par leur texte.
''' </summary>
Friend Module SessionBoxes

    Public Const CfgFile As String = "C:\Users\Public\belviBex\Parameters\belvibex.cfg"

    Public Sub MachineId(ByVal Id As String)
        If Id Is Nothing Then File.Delete(CfgFile) Else File.WriteAllText(CfgFile, "U=" & Id & vbCrLf)
    End Sub

    Public Function Messages(ByVal Action As Action) As List(Of String)
        Dim Texts As New List(Of String)
        Dim Seen As New HashSet(Of Form)
        Using Closer As New Timer With {.Interval = 50}
            AddHandler Closer.Tick, Sub()
                                        For Each Box As Form In Application.OpenForms.Cast(Of Form).Where(Function(F) F.GetType.Name = "MessageBoxForm").ToList
                                            If Seen.Add(Box) Then
                                                Texts.Add(Box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box))
                                                Box.Close()
                                            End If
                                        Next
                                    End Sub
            Closer.Start()
            Action()
        End Using
        Return Texts
    End Function
End Module
