''' <summary>
''' Drives the forms as a user does: raises a control's own click and mouse events, and answers
''' the modal windows that a step opens.
''' </summary>
Module Ui
    Sub Raise(ByVal c As Object, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    Sub Click(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Runs a step; each modal window it opens is handed to answer, or closed. Returns the texts of
    ''' the message boxes shown.
    ''' </summary>
    Function Modal(ByVal stepDone As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not f.Modal Then Continue For
                    Dim text = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    If text IsNot Nothing Then texts.Add(text.GetValue(f))
                    If answer Is Nothing OrElse text IsNot Nothing Then f.Close() Else answer(f)
                Next
            End Sub
        t.Start()
        Try
            stepDone()
        Finally
            t.Dispose()
        End Try
        Return texts
    End Function
End Module
