''' <summary>
''' Pairs a value with display text for combo boxes; the shared ValueMember and DisplayMember
''' strings name its two properties, so binding code can assign them to the combo's member names.
''' </summary>
Public Class CmbItem

    Private vCmbCode As String
    Private vCmbName As String
    Public Shared ValueMember As String = "CmbCode"
    Public Shared DisplayMember As String = "CmbName"

    Public Sub New(ByVal CmbCode As String, ByVal CmbName As String)
        vCmbCode = CmbCode
        vCmbName = CmbName
    End Sub

    Public Property CmbCode() As String
        Get
            Return vCmbCode
        End Get
        Set(ByVal value As String)
            vCmbCode = value
        End Set
    End Property
    Public Property CmbName() As String
        Get
            Return vCmbName
        End Get
        Set(ByVal value As String)
            vCmbName = value
        End Set
    End Property

End Class
