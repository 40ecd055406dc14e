' Shows the program's message dialogs through one shared Infragistics message box manager, and
' titles each dialog with the application's product name. Each public method fills the single
' shared UltraMessageBoxInfo with buttons, icon, caption and text, then passes it to the shared
' manager. The Function variants return the DialogResult the user picked. The exception overload
' first writes a timestamped report to a log file beside the executable, then hands the exception
' text to the string overload for display. Because the info object is shared, each call overwrites
' the settings of the previous call.
Imports System.IO
Imports Infragistics.Shared
Imports Infragistics.Win.UltraMessageBox
Public Class VNMessageBox

    Private resourceCustomize As ResourceCustomizer = Infragistics.Win.Resources.Customizer
    ''' <summary>
    ''' Shared by every method and refilled on each call. Every method sets the same four
    ''' properties, so a property set in only one method would carry over into later dialogs.
    ''' </summary>
    Public Shared msgBoxInfo As New UltraMessageBoxInfo
    Public Shared msgBoxManager As New UltraMessageBoxManager
    ''' <summary>
    ''' The log sits in the application's directory, and WriteAllText replaces the whole file, so it
    ''' only ever holds the latest exception.
    ''' </summary>
    Private Shared sSMEExceptionLog As String = My.Application.Info.DirectoryPath + "\MTAXExceptionLog.txt"
    Public Shared strProductName As String = My.Application.Info.ProductName

    ''' <summary>
    ''' Shows a dialog with caller-chosen buttons and icon and discards the user's choice; use a
    ''' Function overload when the answer matters.
    ''' </summary>
    Public Shared Sub Show(ByVal strMessage As String, ByVal sCaption As String, ByVal button As MessageBoxButtons, ByVal icon As MessageBoxIcon)
        With VNMessageBox.msgBoxInfo
            .Buttons = button
            .Icon = icon
            .Caption = strProductName
            .Text = strMessage
        End With
        VNMessageBox.msgBoxManager.ShowMessageBox(VNMessageBox.msgBoxInfo)
    End Sub

    'Gọi message exception
    Public Shared Sub ShowExceptionMessage(ByVal ex As Exception)
        Try
            ' Any failure writing the log, such as a read-only folder, is swallowed so the dialog
            ' below is still shown.
            File.WriteAllText(sSMEExceptionLog, DateTime.Now.ToString + Environment.NewLine + ex.ToString)
        Catch ioEx As Exception
        End Try
        ' Displays ex.ToString(), so the user sees the exception type, message and stack trace,
        ' not just the message.
        VNMessageBox.ShowExceptionMessage(ex.ToString())
    End Sub

    Public Shared Sub ShowExceptionMessage(ByVal strMess As String)
        With VNMessageBox.msgBoxInfo
            .Buttons = MessageBoxButtons.OK
            .Icon = MessageBoxIcon.Exclamation
            .Caption = strProductName
            .Text = strMess
        End With
        VNMessageBox.msgBoxManager.ShowMessageBox(VNMessageBox.msgBoxInfo)
    End Sub

    'Phần custom thêm khi có câu hỏi và chọn có hoặc không
    Public Shared Function ShowQuestionMessage(ByVal strMessage As String, Optional ByVal IsExclamation As Boolean = True) As Windows.Forms.DialogResult
        With VNMessageBox.msgBoxInfo
            .Buttons = MessageBoxButtons.YesNo
            ' IsExclamation defaults to True, which gives the warning icon; passing False gives
            ' the question icon.
            .Icon = IIf(IsExclamation, MessageBoxIcon.Exclamation, MessageBoxIcon.Question)
            .Caption = strProductName
            .Text = strMessage
        End With
        Return VNMessageBox.msgBoxManager.ShowMessageBox(VNMessageBox.msgBoxInfo)
    End Function

    Public Shared Function ShowQuestion(ByVal strMessage As String) As Windows.Forms.DialogResult
        With VNMessageBox.msgBoxInfo
            ' There are three buttons here, so callers must handle a Cancel result as well as Yes
            ' and No.
            .Buttons = MessageBoxButtons.YesNoCancel
            .Icon = MessageBoxIcon.Question
            .Caption = strProductName
            .Text = strMessage
        End With
        Return VNMessageBox.msgBoxManager.ShowMessageBox(VNMessageBox.msgBoxInfo)
    End Function

    'Phần custom thêm khi có câu hỏi và chọn có hoặc không
    Public Shared Function ShowQuestionMessage(ByVal strMessage As String, ByVal buttons As MessageBoxButtons) As Windows.Forms.DialogResult
        With VNMessageBox.msgBoxInfo
            .Buttons = buttons
            .Icon = MessageBoxIcon.Exclamation
            .Caption = strProductName
            .Text = strMessage
        End With
        Return VNMessageBox.msgBoxManager.ShowMessageBox(VNMessageBox.msgBoxInfo)
    End Function

    'gọi thông báo thông tin
    Public Shared Sub ShowInfoMessage(ByVal strMessage As String)
        With VNMessageBox.msgBoxInfo
            .Buttons = MessageBoxButtons.OK
            .Icon = MessageBoxIcon.Information
            .Caption = strProductName
            .Text = strMessage
        End With
        VNMessageBox.msgBoxManager.ShowMessageBox(VNMessageBox.msgBoxInfo)
    End Sub

    'gọi thông báo cảnh bảo
    Public Shared Sub ShowExclamationMessage(ByVal sMessage As String)
        With VNMessageBox.msgBoxInfo
            .Buttons = MessageBoxButtons.OK
            .Icon = MessageBoxIcon.Exclamation
            .Caption = strProductName
            .Text = sMessage
        End With
        VNMessageBox.msgBoxManager.ShowMessageBox(VNMessageBox.msgBoxInfo)
    End Sub

    'gọi thông báo cảnh bảo
    Public Shared Function ShowExclamationMessage(ByVal sMessage As String, ByVal buttons As MessageBoxButtons) As Windows.Forms.DialogResult
        With VNMessageBox.msgBoxInfo
            .Buttons = buttons
            .Icon = MessageBoxIcon.Exclamation
            .Caption = strProductName
            .Text = sMessage
        End With
        Return VNMessageBox.msgBoxManager.ShowMessageBox(VNMessageBox.msgBoxInfo)
    End Function



End Class
