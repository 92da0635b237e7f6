''' <summary>
''' Message boxes shown by the screens under test: captured and closed.
''' </summary>
Friend Module MessageBoxes
    ''' <summary>
    ''' Runs action and closes every message box it shows, returning "caption: text" for each, so a
    ''' failing step fails the test instead of waiting for a click.
    ''' </summary>
    Friend Function MessageBoxesOf(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           shown.Add(f.Text & ": " & CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        Return shown
    End Function
End Module
