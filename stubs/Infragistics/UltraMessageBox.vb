' Stand-in for the commercial Infragistics Windows Forms kit: a plain modal message box.
Namespace Global.Infragistics.Win.UltraMessageBox
    Public Class UltraMessageBoxInfo
        Public Property Buttons As MessageBoxButtons
        Public Property Icon As MessageBoxIcon
        Public Property Caption As String
        Public Property Text As String
    End Class

    Public Class UltraMessageBoxManager
        ''' <summary>
        ''' Shows info in a modal dialog and returns the result of the button clicked. Button texts
        ''' come from the Infragistics.Win customizer ("MessageBoxButton" + the button's name). Closed
        ''' without a click, the box answers with its last button, so the answer is always one of its buttons.
        ''' </summary>
        Public Function ShowMessageBox(ByVal info As UltraMessageBoxInfo) As DialogResult
            Using box As New Form
                box.Text = info.Caption
                box.FormBorderStyle = FormBorderStyle.FixedDialog
                box.StartPosition = FormStartPosition.CenterScreen
                box.MinimizeBox = False
                box.MaximizeBox = False
                box.ShowInTaskbar = False
                box.AutoSize = True
                box.AutoSizeMode = AutoSizeMode.GrowAndShrink
                Dim layout As New TableLayoutPanel With {.AutoSize = True, .ColumnCount = 2, .Padding = New Padding(10)}
                Dim icon As Icon = SystemIconOf(info.Icon)
                If icon IsNot Nothing Then
                    box.Icon = icon
                    layout.Controls.Add(New PictureBox With {.Image = icon.ToBitmap(), .Size = icon.Size}, 0, 0)
                End If
                layout.Controls.Add(New Label With {.Text = info.Text, .AutoSize = True, .MaximumSize = New Size(600, 0)}, 1, 0)
                Dim row As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False, .Anchor = AnchorStyles.Right}
                Dim results As DialogResult() = ResultsOf(info.Buttons)
                For Each result As DialogResult In results
                    Dim text As String = Infragistics.Win.Resources.Customizer.GetCustomizedString("MessageBoxButton" & result.ToString())
                    row.Controls.Add(New Button With {.Text = If(text, result.ToString()), .DialogResult = result})
                Next
                layout.Controls.Add(row, 1, 1)
                box.Controls.Add(layout)
                box.AcceptButton = CType(row.Controls(0), Button)
                Dim answer As DialogResult = box.ShowDialog()
                Return If(Array.IndexOf(results, answer) < 0, results(results.Length - 1), answer)
            End Using
        End Function

        Private Shared Function ResultsOf(ByVal buttons As MessageBoxButtons) As DialogResult()
            Select Case buttons
                Case MessageBoxButtons.OKCancel : Return {DialogResult.OK, DialogResult.Cancel}
                Case MessageBoxButtons.AbortRetryIgnore : Return {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
                Case MessageBoxButtons.YesNoCancel : Return {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
                Case MessageBoxButtons.YesNo : Return {DialogResult.Yes, DialogResult.No}
                Case MessageBoxButtons.RetryCancel : Return {DialogResult.Retry, DialogResult.Cancel}
                Case Else : Return {DialogResult.OK}
            End Select
        End Function

        Private Shared Function SystemIconOf(ByVal icon As MessageBoxIcon) As Icon
            Select Case icon
                Case MessageBoxIcon.Information : Return SystemIcons.Information
                Case MessageBoxIcon.Exclamation : Return SystemIcons.Exclamation
                Case MessageBoxIcon.Question : Return SystemIcons.Question
                Case MessageBoxIcon.Error : Return SystemIcons.Error
                Case Else : Return Nothing
            End Select
        End Function
    End Class
End Namespace
