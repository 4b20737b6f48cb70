''' <summary>
''' The settings of a run, saved as GRged-Settings.xml and read back with XmlSerializer.
''' </summary>
Public Class RunSettings
    ''' <summary>
    ''' Stages of a run in ascending order from Idle = 0, the default for a new RunSettings; the
    ''' Debug window's stage list shows these names in this order, and the tests expect applying a
    ''' stage to store the stage just before it.
    ''' </summary>
    Public Enum WorkflowStageEnum
        Idle = 0
        GedArchived
        Cached
        ToDatabase
    End Enum

    ''' <summary>
    ''' Shared, so XmlSerializer doesn't write it, since it saves only public instance members; it
    ''' stays Nothing until code assigns a run.
    ''' </summary>
    Private Shared m_current As RunSettings
    ''' <summary>
    ''' Also shared and unsaved; after Load Dump the tests expect it to be the dump folder followed
    ''' by \GRstubs.js.
    ''' </summary>
    Private Shared m_stubsFileName As String

    Private m_filename As String
    Private m_memberID As String
    Private m_rootRelative As String
    Private m_treeOwner As String
    Private m_includeDescendants As Boolean
    Private m_useWeb As Boolean
    ''' <summary>
    ''' Created with each instance, so Exclusions is never Nothing; it holds relative IDs, and
    ''' XmlSerializer refills the get-only list by adding to it.
    ''' </summary>
    Private m_exclusions As New List(Of String)
    Private m_workflowStage As WorkflowStageEnum

    Shared Property Current() As RunSettings
        Get
            Return m_current
        End Get
        Set(ByVal value As RunSettings)
            m_current = value
        End Set
    End Property

    Shared Property StubsFileName() As String
        Get
            Return m_stubsFileName
        End Get
        Set(ByVal value As String)
            m_stubsFileName = value
        End Set
    End Property

    Property Filename() As String
        Get
            Return m_filename
        End Get
        Set(ByVal value As String)
            m_filename = value
        End Set
    End Property

    Property MemberID() As String
        Get
            Return m_memberID
        End Get
        Set(ByVal value As String)
            m_memberID = value
        End Set
    End Property

    Property RootRelative() As String
        Get
            Return m_rootRelative
        End Get
        Set(ByVal value As String)
            m_rootRelative = value
        End Set
    End Property

    Property TreeOwner() As String
        Get
            Return m_treeOwner
        End Get
        Set(ByVal value As String)
            m_treeOwner = value
        End Set
    End Property

    Property IncludeDescendants() As Boolean
        Get
            Return m_includeDescendants
        End Get
        Set(ByVal value As Boolean)
            m_includeDescendants = value
        End Set
    End Property

    Property UseWeb() As Boolean
        Get
            Return m_useWeb
        End Get
        Set(ByVal value As Boolean)
            m_useWeb = value
        End Set
    End Property

    ReadOnly Property Exclusions() As List(Of String)
        Get
            Return m_exclusions
        End Get
    End Property

    Property WorkflowStage() As WorkflowStageEnum
        Get
            Return m_workflowStage
        End Get
        Set(ByVal value As WorkflowStageEnum)
            m_workflowStage = value
        End Set
    End Property
End Class
