' Stand-in for the commercial Infragistics Windows Forms kit: the customizers that hold replaced texts.
Namespace Global.Infragistics.Shared
    ''' <summary>Keeps each customized text under its resource name.</summary>
    Public Class ResourceCustomizer
        Private ReadOnly texts As New Dictionary(Of String, String)

        Public Sub SetCustomizedString(ByVal name As String, ByVal text As String)
            texts(name) = text
        End Sub

        ''' <summary>The text set under name, or Nothing where none was set.</summary>
        Public Function GetCustomizedString(ByVal name As String) As String
            Dim text As String = Nothing
            texts.TryGetValue(name, text)
            Return text
        End Function
    End Class
End Namespace

Namespace Global.Infragistics.Win
    Public Class Resources
        Public Shared ReadOnly Customizer As New Infragistics.Shared.ResourceCustomizer
    End Class
End Namespace

Namespace Global.Infragistics.Win.UltraWinGrid
    Public Class Resources
        Public Shared ReadOnly Customizer As New Infragistics.Shared.ResourceCustomizer
    End Class
End Namespace
