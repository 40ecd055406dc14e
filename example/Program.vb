''' <summary>Asks the question given as the first argument and shows the answer, then how an exception is reported.</summary>
Module Program
    Sub Main(ByVal args As String())
        Call New clsLocalization().Localization()
        Try
            Dim answer As DialogResult = VNMessageBox.ShowQuestion(args(0))
            VNMessageBox.ShowInfoMessage(answer.ToString())
            Throw New InvalidOperationException("Ví dụ: lỗi này được ghi vào MTAXExceptionLog.txt.")
        Catch ex As Exception
            VNMessageBox.ShowExceptionMessage(ex)
        End Try
    End Sub
End Module
