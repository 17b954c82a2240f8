''' <summary>
''' L'identifiant machine (ligne 1 de belvibex.cfg, lue à partir du 3e caractère quand WMI échoue)
''' et les boîtes de dialogue, répondues pendant une action et rendues par leur texte.
''' </summary>
Friend Module SessionBoxes

    Public Const CfgFile As String = "C:\Users\Public\belviBex\Parameters\belvibex.cfg"

    Public Sub MachineId(ByVal Id As String)
        If Id Is Nothing Then File.Delete(CfgFile) Else File.WriteAllText(CfgFile, "U=" & Id & vbCrLf)
    End Sub

    ''' <summary>
    ''' Runs Action while a timer answers each dialog that it opens (message boxes, the input box) with
    ''' the button named Answer, else its accept button, else by closing it, and returns their texts.
    ''' </summary>
    Public Function Messages(ByVal Action As Action, Optional ByVal Answer As String = "") As List(Of String)
        Dim Texts As New List(Of String)
        Dim Seen As New HashSet(Of Form)
        Using Closer As New Timer With {.Interval = 50}
            AddHandler Closer.Tick, Sub()
                                        For Each Box As Form In Application.OpenForms.Cast(Of Form).Where(Function(F) F.Modal).ToList
                                            If Seen.Add(Box) Then
                                                Dim Text = Box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                                Texts.Add(If(Text Is Nothing, String.Join(" ", Box.Controls.Cast(Of Control).Select(Function(C) C.Text)), Text.GetValue(Box)))
                                                Dim Named = Box.Controls.OfType(Of Button).FirstOrDefault(Function(B) B.Text.Replace("&", "") = Answer)
                                                If Named IsNot Nothing Then
                                                    Named.PerformClick()
                                                ElseIf Box.AcceptButton IsNot Nothing Then
                                                    Box.AcceptButton.PerformClick()
                                                Else
                                                    Box.Close()
                                                End If
                                            End If
                                        Next
                                    End Sub
            Closer.Start()
            Action()
        End Using
        Return Texts
    End Function
End Module
