<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Boxes

    ''' <summary>
    ''' Runs the action and closes the message box it opens, if any. Returns "caption: text" of
    ''' that box, or Nothing when none was shown.
    ''' </summary>
    Function Caught(ByVal action As Action) As String
        Dim seen As String = Nothing
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                      If box.GetType().Name = "MessageBoxForm" Then
                                          seen = box.Text & ": " & CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                          box.Close()
                                      End If
                                  Next
                              End Sub
        poll.Start()
        action()
        poll.Dispose()
        Return seen
    End Function
End Module
