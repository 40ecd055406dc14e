''' <summary>What a message box showed, read while it was open.</summary>
Friend Class SeenBox
    Public Caption As String
    Public Text As String
    Public Icon As Icon
    ''' <summary>Each button's text, by its result, in the order shown.</summary>
    Public Buttons As New Dictionary(Of DialogResult, String)

    ''' <summary>
    ''' Runs show while a timer answers the box it opens: clicks the button whose result is click, or
    ''' closes the box where there is no such button or the click left it open, so that no test waits for ever.
    ''' </summary>
    Public Shared Function Answer(ByVal click As DialogResult, ByVal show As Action) As SeenBox
        Dim seen As SeenBox = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        ' A box still open after its button was clicked is closed.
                        If seen IsNot Nothing Then box.Close() : Continue For
                        seen = New SeenBox With {.Caption = box.Text, .Icon = box.Icon}
                        Dim controls As List(Of Control) = AllControls(box)
                        seen.Text = controls.OfType(Of Label)().Single().Text
                        For Each button As Button In controls.OfType(Of Button)()
                            seen.Buttons.Add(button.DialogResult, button.Text)
                        Next
                        Dim target As Button = controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = click)
                        If target Is Nothing Then box.Close() Else target.PerformClick()
                    Next
                End Sub
            timer.Start()
            show()
        End Using
        Return seen
    End Function

    Private Shared Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function
End Class
