' Debug dialog that restores a saved run from a folder and rewinds the workflow to a chosen stage.
' Loading reads the settings XML from the folder, writes its values into the main form's fields
' and preselects the saved stage. Apply then makes those settings current, with the stage set one
' before the chosen one. For stages after GedArchived with the web box cleared, Apply also loads
' the saved data XML from the same folder into the shared database. MainForm must be set before
' loading, and for any stage but Idle a load must happen before Apply.
Imports System.Xml.Serialization

Public Class GRdebug
    Private m_mainForm As GRged
    Private m_settings As RunSettings
    ''' <summary>
    ''' Folder picked by the last load; the settings, data and stubs paths are all built from it.
    ''' </summary>
    Private m_folder As String = ""

    Property MainForm() As GRged
        Get
            Return m_mainForm
        End Get
        Set(ByVal value As GRged)
            m_mainForm = value
        End Set
    End Property

    Private Sub btnLoadDump_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles btnLoadDump.Click
        If fldBrowse.ShowDialog() = DialogResult.OK Then
            m_folder = fldBrowse.SelectedPath
            Dim xserialiser As XmlSerializer
            Dim reader As System.IO.StreamReader
            Dim id As String

            Dim ex As Exclusion

            xserialiser = New XmlSerializer(GetType(RunSettings))
            ' The reader constructor throws if the folder has no GRged-Settings.xml. By then
            ' m_folder has already changed but m_settings has not.
            reader = New System.IO.StreamReader(String.Format( _
                "{0}\GRged-Settings.xml", m_folder))
            Try
                m_settings = CType(xserialiser.Deserialize(reader), RunSettings)
            Finally
                reader.Close()
            End Try
            reader.Dispose()
            reader = Nothing

            m_mainForm.txtGedcom.Text = m_settings.Filename
            m_mainForm.txtMemberID.Text = m_settings.MemberID
            m_mainForm.txtRelativeID.Text = m_settings.RootRelative
            m_mainForm.txtRelativeName.Text = "Debug"
            m_mainForm.txtRootRelative.Text = "Debug"
            m_mainForm.txtTreeOwner.Text = m_settings.TreeOwner
            m_mainForm.chkPreview.Checked = m_settings.IncludeDescendants
            m_mainForm.lstExclusions.Items.Clear()
            ' Each saved exclusion is only an ID, so it serves as both the display name and the
            ' relative ID.
            For Each id In m_settings.Exclusions
                ex = New Exclusion
                ex.DisplayName = id
                ex.RelativeID = id
                m_mainForm.lstExclusions.Items.Add(ex)
            Next
            ' The name string matches one of the combo items filled on Load, so it selects that
            ' item.
            cboStage.SelectedItem = [Enum].GetName(GetType(RunSettings.WorkflowStageEnum), m_settings.WorkflowStage)
            ' Stages after GedArchived default to the saved local data instead of the web, though
            ' the box can be changed before Apply.
            If m_settings.WorkflowStage > RunSettings.WorkflowStageEnum.GedArchived Then
                chkUseWeb.Checked = False
            Else
                chkUseWeb.Checked = True
            End If
            ' Sets the shared stubs path to a file in the dump folder.
            RunSettings.StubsFileName = String.Format("{0}\GRstubs.js", m_folder)
        End If
    End Sub

    ''' <summary>
    ''' One step back, clamped at zero: value 3 gives 2, and value 0 stays 0.
    ''' </summary>
    Private Function getPreviousStage(ByVal stage As RunSettings.WorkflowStageEnum) As RunSettings.WorkflowStageEnum
        Dim ret As Integer = stage
        ret -= 1
        If ret < 0 Then
            ret = 0
        End If
        Return CType(ret, RunSettings.WorkflowStageEnum)
    End Function

    Private Sub btnApply_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles btnApply.Click
        ' Apply waits for a chosen stage, and for a loaded dump for any stage but Idle. Choosing Idle
        ' leaves RunSettings.Current unchanged.
        If cboStage.SelectedItem Is Nothing OrElse (m_settings Is Nothing AndAlso getStage(CStr(cboStage.SelectedItem)) <> RunSettings.WorkflowStageEnum.Idle) Then
            Exit Sub
        End If
        If getStage(CStr(cboStage.SelectedItem)) <> RunSettings.WorkflowStageEnum.Idle Then
            RunSettings.Current = m_settings
            RunSettings.Current.WorkflowStage = getPreviousStage(getStage(CStr(cboStage.SelectedItem)))
        End If
        ' Saved data replaces Database.Data only for stages after GedArchived when the web box is
        ' cleared.
        If getStage(CStr(cboStage.SelectedItem)) > RunSettings.WorkflowStageEnum.GedArchived And Not chkUseWeb.Checked Then
            Dim data As New GRdata
            data.ReadXml(String.Format("{0}\GRged-Data.xml", m_folder))
            Database.Data = data
            ' For stages before ToDatabase, the four tables are emptied. AcceptChanges after each
            ' Clear leaves no pending deletions.
            If getStage(CStr(cboStage.SelectedItem)) < RunSettings.WorkflowStageEnum.ToDatabase Then
                Database.Data.People.Clear()
                Database.Data.People.AcceptChanges()
                Database.Data.Spouses.Clear()
                Database.Data.Spouses.AcceptChanges()
                Database.Data.Relationships.Clear()
                Database.Data.Relationships.AcceptChanges()
                Database.Data.Places.Clear()
                Database.Data.Places.AcceptChanges()
            End If
            RunSettings.Current.UseWeb = False
        End If
        Close()
    End Sub

    Private Sub GRdebug_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lists the enum names, which getStage parses back into values.
        cboStage.Items.AddRange([Enum].GetNames(GetType(RunSettings.WorkflowStageEnum)))
    End Sub

    Private Function getStage(ByVal name As String) As RunSettings.WorkflowStageEnum
        Return CType([Enum].Parse(GetType(RunSettings.WorkflowStageEnum), name), RunSettings.WorkflowStageEnum)
    End Function
End Class
