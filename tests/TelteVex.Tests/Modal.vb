<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The windows that the program opens as modal dialogs and message boxes are read and closed
' from within their own message loop.
Friend Module Modal
    ' Runs click and closes the window that it opens, after read has seen it; returns that window,
    ' or Nothing.
    Function CloseOpened(ByVal click As Action, Optional ByVal read As Action(Of Form) = Nothing) As Form
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim opened As Form = Nothing
        Dim idle As EventHandler = Sub(sender, e)
                                       If opened IsNot Nothing Then Return
                                       opened = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not before.Contains(f))
                                       If opened Is Nothing Then Return
                                       If read IsNot Nothing Then read(opened)
                                       opened.Close()
                                   End Sub
        AddHandler Application.Idle, idle
        Try
            click()
        Finally
            RemoveHandler Application.Idle, idle
        End Try
        Return opened
    End Function

    ' The text of a message box, which Mono keeps in a field of its own.
    Function MessageText(ByVal box As Form) As String
        Return box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
    End Function
End Module
