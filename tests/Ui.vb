Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms the way Windows Forms hands input to them, and closes the modal
''' windows that a click opens.
''' </summary>
Friend Module Ui
    ''' <summary>Raises an event through the control's own protected On... method.</summary>
    Sub Raise(c As Control, eventName As String, Optional e As EventArgs = Nothing)
        c.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {If(e, EventArgs.Empty)})
    End Sub

    Function Find(Of T As Control)(f As Form, name As String) As T
        Return DirectCast(f.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Runs an action while a timer closes each modal window it opens, and returns what each
    ''' window showed: a message box its text, the Output window "Output:" and its text box.
    ''' </summary>
    Function CloseModals(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick,
                Sub()
                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                        shown.Add(Content(f))
                        f.Close()
                    Next
                End Sub
            t.Start()
            action()
        End Using
        Return shown
    End Function

    ' Mono's message box keeps its text in the private field msgbox_text.
    Private Function Content(f As Form) As String
        Dim o = TryCast(f, Output)
        If o IsNot Nothing Then Return "Output:" & o.TextBox1.Text
        Return CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
    End Function
End Module
