Imports System.Reflection

''' <summary>
''' Answers the message boxes that the program opens while an action runs: a timer on the test's
''' thread keeps ticking inside each box's modal loop, reads the box's text and closes it.
''' </summary>
Friend Module MessageBoxes

    Function Answer(action As Action) As List(Of String)
        Dim said As New List(Of String)
        Dim answered As New List(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso Not answered.Contains(f)).ToList()
                        answered.Add(box)
                        said.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return said
    End Function
End Module
