''' <summary>
''' The program's shared data.
''' </summary>
Public Class Database
    Private Shared m_data As New GRdata

    Shared Property Data() As GRdata
        Get
            Return m_data
        End Get
        Set(ByVal value As GRdata)
            m_data = value
        End Set
    End Property
End Class
