' The boxes share VNMessageBox's one info object and manager, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test opens real modal boxes through VNMessageBox, and SeenBox's timer answers them, so the
''' assertions read what the box showed and what the call returned.
''' </summary>
Public Class VNMessageBoxTests
    Private Shared ReadOnly EntryAssembly As Assembly = Assembly.GetEntryAssembly()
    ''' <summary>
    ''' Every box is expected to show this product name as its caption; it is also expected as the
    ''' grid's data-error title once localization has run.
    ''' </summary>
    Private Shared ReadOnly ProductName As String = EntryAssembly.GetCustomAttribute(Of AssemblyProductAttribute)().Product

    <Fact>
    Public Sub NoticesShowTheProductNameTheTextTheIconAndAnOkButton()
        AssertNotice(SeenBox.Answer(DialogResult.OK, Sub() VNMessageBox.ShowInfoMessage("Đã lưu")), "Đã lưu", SystemIcons.Information)
        AssertNotice(SeenBox.Answer(DialogResult.OK, Sub() VNMessageBox.ShowExclamationMessage("Thiếu tên")), "Thiếu tên", SystemIcons.Exclamation)
        ' Show is passed "Another caption" here, yet AssertNotice expects the product name, so the
        ' caption argument does not reach the box.
        AssertNotice(SeenBox.Answer(DialogResult.OK, Sub() VNMessageBox.Show("Lỗi", "Another caption", MessageBoxButtons.OK, MessageBoxIcon.Error)), "Lỗi", SystemIcons.Error)
    End Sub

    Private Shared Sub AssertNotice(ByVal box As SeenBox, ByVal text As String, ByVal icon As Icon)
        Assert.Equal(ProductName, box.Caption)
        Assert.Equal(text, box.Text)
        ' This is a reference check, which relies on the stub putting the SystemIcons object
        ' itself on the form.
        Assert.Same(icon, box.Icon)
        ' Keys are DialogResult names in the order the buttons were read, so a single OK button
        ' gives "OK" and a pair would give "OK Cancel".
        Assert.Equal("OK", String.Join(" ", box.Buttons.Keys))
    End Sub

    <Fact>
    Public Sub QuestionsReturnTheButtonClicked()
        Dim result As DialogResult
        Dim box As SeenBox = SeenBox.Answer(DialogResult.Cancel, Sub() result = VNMessageBox.ShowQuestion("Lưu thay đổi?"))
        Assert.Equal(DialogResult.Cancel, result)
        Assert.Equal("Yes No Cancel", String.Join(" ", box.Buttons.Keys))
        Assert.Same(SystemIcons.Question, box.Icon)

        ' With False the question has only Yes and No and keeps the Question icon; the default
        ' call below shows the Exclamation icon instead.
        box = SeenBox.Answer(DialogResult.No, Sub() result = VNMessageBox.ShowQuestionMessage("Xóa dòng này?", False))
        Assert.Equal(DialogResult.No, result)
        Assert.Equal("Yes No", String.Join(" ", box.Buttons.Keys))
        Assert.Same(SystemIcons.Question, box.Icon)

        box = SeenBox.Answer(DialogResult.Yes, Sub() result = VNMessageBox.ShowQuestionMessage("Xóa dòng này?"))
        Assert.Equal(DialogResult.Yes, result)
        Assert.Same(SystemIcons.Exclamation, box.Icon)

        ' Closed without a click, a box answers with its last button, never a result it does not show.
        SeenBox.Answer(DialogResult.Cancel, Sub() result = VNMessageBox.ShowQuestionMessage("Xóa dòng này?"))
        ' Cancel is not among Yes and No, so SeenBox closes the box and ShowDialog gives Cancel,
        ' which is not in {Yes, No}; the stub then answers with results(1), which is No.
        Assert.Equal(DialogResult.No, result)
    End Sub

    <Fact>
    Public Sub AnExceptionIsShownAndOnlyTheLatestIsLogged()
        ' The bound is one second earlier, so a logged timestamp that loses its fractions of a
        ' second still falls in range.
        Dim before As DateTime = DateTime.Now.AddSeconds(-1)
        Dim first As New InvalidOperationException("lần một")
        Dim second As New ArgumentException("lần hai")
        ' The first exception is shown and logged, but the log read below must hold only the
        ' second one, so each report replaces the file.
        SeenBox.Answer(DialogResult.OK, Sub() VNMessageBox.ShowExceptionMessage(first))
        Dim box As SeenBox = SeenBox.Answer(DialogResult.OK, Sub() VNMessageBox.ShowExceptionMessage(second))
        Assert.Equal(second.ToString(), box.Text)
        Assert.Same(SystemIcons.Exclamation, box.Icon)

        Dim log As String = File.ReadAllText(Path.Combine(Path.GetDirectoryName(EntryAssembly.Location), "MTAXExceptionLog.txt"))
        ' A count of 2 splits only at the first newline, so parts(0) is the timestamp and parts(1)
        ' keeps the whole multi-line exception text.
        Dim parts As String() = log.Split({Environment.NewLine}, 2, StringSplitOptions.None)
        Assert.InRange(DateTime.Parse(parts(0)), before, DateTime.Now)
        Assert.Equal(second.ToString(), parts(1))
    End Sub

    <Fact>
    Public Sub LocalizationPutsVietnameseTextsOnTheBoxButtonsAndTheGrid()
        ' Localization is called here because Program.Main does not run under tests. The
        ' customizers are Shared, so the texts remain for later tests, which check button results
        ' rather than texts.
        Call New clsLocalization().Localization()
        Dim box As SeenBox = SeenBox.Answer(DialogResult.Cancel, Sub() VNMessageBox.ShowQuestionMessage("Lưu?", MessageBoxButtons.OKCancel))
        ' Values are the button texts in the order the buttons were shown, OK then Cancel.
        Assert.Equal("Đồng ý|Hủy", String.Join("|", box.Buttons.Values))
        box = SeenBox.Answer(DialogResult.Yes, Sub() VNMessageBox.ShowQuestionMessage("Xóa dòng này?"))
        Assert.Equal("Có|Không", String.Join("|", box.Buttons.Values))

        With Infragistics.Win.UltraWinGrid.Resources.Customizer
            Assert.Equal("(Trống)", .GetCustomizedString("RowFilterDialogBlanksItem"))
            Assert.Equal("Tổng", .GetCustomizedString("SummaryTypeSum"))
            Assert.Equal("Xóa dòng", .GetCustomizedString("DeleteSingleRowMessageTitle"))
            ' The data-error title is expected to be the product name rather than a fixed text.
            Assert.Equal(ProductName, .GetCustomizedString("DataErrorMessageTitle"))
        End With
    End Sub
End Class
