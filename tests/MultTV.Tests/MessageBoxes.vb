<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reads the message boxes that a click opens. Under Mono a message box is a form in
''' Application.OpenForms that keeps its text in a private field.
''' </summary>
Friend Module MessageBoxes

    ''' <summary>Runs the click, closes each message box it opens and returns their texts in order.</summary>
    Function Shown(click As Action) As List(Of String)
        Dim boxType = GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic)
        Dim text = boxType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim seen As New List(Of Form)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType() Is boxType AndAlso Not seen.Contains(f)).ToList()
                        seen.Add(box)
                        texts.Add(CStr(text.GetValue(box)))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            click()
        End Using
        Return texts
    End Function
End Module
