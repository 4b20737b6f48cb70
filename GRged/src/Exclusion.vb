''' <summary>
''' A relative left out of a run, shown in the main window's exclusions list by DisplayName.
''' </summary>
Public Class Exclusion
    Private m_displayName As String
    Private m_relativeID As String

    Property DisplayName() As String
        Get
            Return m_displayName
        End Get
        Set(ByVal value As String)
            m_displayName = value
        End Set
    End Property

    Property RelativeID() As String
        Get
            Return m_relativeID
        End Get
        Set(ByVal value As String)
            m_relativeID = value
        End Set
    End Property
End Class
