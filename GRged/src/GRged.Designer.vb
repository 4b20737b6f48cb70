<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GRged
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblGedcom = New System.Windows.Forms.Label
        Me.txtGedcom = New System.Windows.Forms.TextBox
        Me.lblMemberID = New System.Windows.Forms.Label
        Me.txtMemberID = New System.Windows.Forms.TextBox
        Me.lblRelativeID = New System.Windows.Forms.Label
        Me.txtRelativeID = New System.Windows.Forms.TextBox
        Me.lblRelativeName = New System.Windows.Forms.Label
        Me.txtRelativeName = New System.Windows.Forms.TextBox
        Me.lblRootRelative = New System.Windows.Forms.Label
        Me.txtRootRelative = New System.Windows.Forms.TextBox
        Me.lblTreeOwner = New System.Windows.Forms.Label
        Me.txtTreeOwner = New System.Windows.Forms.TextBox
        Me.chkPreview = New System.Windows.Forms.CheckBox
        Me.lblExclusions = New System.Windows.Forms.Label
        Me.lstExclusions = New System.Windows.Forms.ListBox
        Me.btnDebug = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblGedcom
        '
        Me.lblGedcom.AutoSize = True
        Me.lblGedcom.Location = New System.Drawing.Point(12, 15)
        Me.lblGedcom.Name = "lblGedcom"
        Me.lblGedcom.TabIndex = 0
        Me.lblGedcom.Text = "Gedcom file"
        '
        'txtGedcom
        '
        Me.txtGedcom.Location = New System.Drawing.Point(110, 12)
        Me.txtGedcom.Name = "txtGedcom"
        Me.txtGedcom.Size = New System.Drawing.Size(266, 20)
        Me.txtGedcom.TabIndex = 1
        '
        'lblMemberID
        '
        Me.lblMemberID.AutoSize = True
        Me.lblMemberID.Location = New System.Drawing.Point(12, 41)
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.TabIndex = 2
        Me.lblMemberID.Text = "Member ID"
        '
        'txtMemberID
        '
        Me.txtMemberID.Location = New System.Drawing.Point(110, 38)
        Me.txtMemberID.Name = "txtMemberID"
        Me.txtMemberID.Size = New System.Drawing.Size(266, 20)
        Me.txtMemberID.TabIndex = 3
        '
        'lblRelativeID
        '
        Me.lblRelativeID.AutoSize = True
        Me.lblRelativeID.Location = New System.Drawing.Point(12, 67)
        Me.lblRelativeID.Name = "lblRelativeID"
        Me.lblRelativeID.TabIndex = 4
        Me.lblRelativeID.Text = "Relative ID"
        '
        'txtRelativeID
        '
        Me.txtRelativeID.Location = New System.Drawing.Point(110, 64)
        Me.txtRelativeID.Name = "txtRelativeID"
        Me.txtRelativeID.Size = New System.Drawing.Size(266, 20)
        Me.txtRelativeID.TabIndex = 5
        '
        'lblRelativeName
        '
        Me.lblRelativeName.AutoSize = True
        Me.lblRelativeName.Location = New System.Drawing.Point(12, 93)
        Me.lblRelativeName.Name = "lblRelativeName"
        Me.lblRelativeName.TabIndex = 6
        Me.lblRelativeName.Text = "Relative name"
        '
        'txtRelativeName
        '
        Me.txtRelativeName.Location = New System.Drawing.Point(110, 90)
        Me.txtRelativeName.Name = "txtRelativeName"
        Me.txtRelativeName.Size = New System.Drawing.Size(266, 20)
        Me.txtRelativeName.TabIndex = 7
        '
        'lblRootRelative
        '
        Me.lblRootRelative.AutoSize = True
        Me.lblRootRelative.Location = New System.Drawing.Point(12, 119)
        Me.lblRootRelative.Name = "lblRootRelative"
        Me.lblRootRelative.TabIndex = 8
        Me.lblRootRelative.Text = "Root relative"
        '
        'txtRootRelative
        '
        Me.txtRootRelative.Location = New System.Drawing.Point(110, 116)
        Me.txtRootRelative.Name = "txtRootRelative"
        Me.txtRootRelative.Size = New System.Drawing.Size(266, 20)
        Me.txtRootRelative.TabIndex = 9
        '
        'lblTreeOwner
        '
        Me.lblTreeOwner.AutoSize = True
        Me.lblTreeOwner.Location = New System.Drawing.Point(12, 145)
        Me.lblTreeOwner.Name = "lblTreeOwner"
        Me.lblTreeOwner.TabIndex = 10
        Me.lblTreeOwner.Text = "Tree owner"
        '
        'txtTreeOwner
        '
        Me.txtTreeOwner.Location = New System.Drawing.Point(110, 142)
        Me.txtTreeOwner.Name = "txtTreeOwner"
        Me.txtTreeOwner.Size = New System.Drawing.Size(266, 20)
        Me.txtTreeOwner.TabIndex = 11
        '
        'chkPreview
        '
        Me.chkPreview.AutoSize = True
        Me.chkPreview.Location = New System.Drawing.Point(110, 168)
        Me.chkPreview.Name = "chkPreview"
        Me.chkPreview.TabIndex = 12
        Me.chkPreview.Text = "Include descendants"
        Me.chkPreview.UseVisualStyleBackColor = True
        '
        'lblExclusions
        '
        Me.lblExclusions.AutoSize = True
        Me.lblExclusions.Location = New System.Drawing.Point(12, 194)
        Me.lblExclusions.Name = "lblExclusions"
        Me.lblExclusions.TabIndex = 13
        Me.lblExclusions.Text = "Exclusions"
        '
        'lstExclusions
        '
        Me.lstExclusions.DisplayMember = "DisplayName"
        Me.lstExclusions.FormattingEnabled = True
        Me.lstExclusions.Location = New System.Drawing.Point(110, 194)
        Me.lstExclusions.Name = "lstExclusions"
        Me.lstExclusions.Size = New System.Drawing.Size(266, 95)
        Me.lstExclusions.TabIndex = 14
        '
        'btnDebug
        '
        Me.btnDebug.Location = New System.Drawing.Point(301, 302)
        Me.btnDebug.Name = "btnDebug"
        Me.btnDebug.Size = New System.Drawing.Size(75, 23)
        Me.btnDebug.TabIndex = 15
        Me.btnDebug.Text = "Debug"
        Me.btnDebug.UseVisualStyleBackColor = True
        '
        'GRged
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(388, 337)
        Me.Controls.Add(Me.lblGedcom)
        Me.Controls.Add(Me.txtGedcom)
        Me.Controls.Add(Me.lblMemberID)
        Me.Controls.Add(Me.txtMemberID)
        Me.Controls.Add(Me.lblRelativeID)
        Me.Controls.Add(Me.txtRelativeID)
        Me.Controls.Add(Me.lblRelativeName)
        Me.Controls.Add(Me.txtRelativeName)
        Me.Controls.Add(Me.lblRootRelative)
        Me.Controls.Add(Me.txtRootRelative)
        Me.Controls.Add(Me.lblTreeOwner)
        Me.Controls.Add(Me.txtTreeOwner)
        Me.Controls.Add(Me.chkPreview)
        Me.Controls.Add(Me.lblExclusions)
        Me.Controls.Add(Me.lstExclusions)
        Me.Controls.Add(Me.btnDebug)
        Me.MaximizeBox = False
        Me.Name = "GRged"
        Me.Text = "GRged"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblGedcom As System.Windows.Forms.Label
    Friend WithEvents txtGedcom As System.Windows.Forms.TextBox
    Friend WithEvents lblMemberID As System.Windows.Forms.Label
    Friend WithEvents txtMemberID As System.Windows.Forms.TextBox
    Friend WithEvents lblRelativeID As System.Windows.Forms.Label
    Friend WithEvents txtRelativeID As System.Windows.Forms.TextBox
    Friend WithEvents lblRelativeName As System.Windows.Forms.Label
    Friend WithEvents txtRelativeName As System.Windows.Forms.TextBox
    Friend WithEvents lblRootRelative As System.Windows.Forms.Label
    Friend WithEvents txtRootRelative As System.Windows.Forms.TextBox
    Friend WithEvents lblTreeOwner As System.Windows.Forms.Label
    Friend WithEvents txtTreeOwner As System.Windows.Forms.TextBox
    Friend WithEvents chkPreview As System.Windows.Forms.CheckBox
    Friend WithEvents lblExclusions As System.Windows.Forms.Label
    Friend WithEvents lstExclusions As System.Windows.Forms.ListBox
    Friend WithEvents btnDebug As System.Windows.Forms.Button
End Class
