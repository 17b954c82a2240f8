Partial Class belvibex_ToDoListManager
    Inherits System.Windows.Forms.Form

End Class
