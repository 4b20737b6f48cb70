<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GRdebug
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GRdebug))
        Me.btnLoadDump = New System.Windows.Forms.Button
        Me.cboStage = New System.Windows.Forms.ComboBox
        Me.btnApply = New System.Windows.Forms.Button
        Me.chkUseWeb = New System.Windows.Forms.CheckBox
        Me.fldBrowse = New System.Windows.Forms.FolderBrowserDialog
        Me.SuspendLayout()
        '
        'btnLoadDump
        '
        Me.btnLoadDump.Location = New System.Drawing.Point(12, 102)
        Me.btnLoadDump.Name = "btnLoadDump"
        Me.btnLoadDump.Size = New System.Drawing.Size(75, 23)
        Me.btnLoadDump.TabIndex = 0
        Me.btnLoadDump.Text = "Load Dump"
        Me.btnLoadDump.UseVisualStyleBackColor = True
        '
        'cboStage
        '
        Me.cboStage.FormattingEnabled = True
        Me.cboStage.Location = New System.Drawing.Point(12, 12)
        Me.cboStage.Name = "cboStage"
        Me.cboStage.Size = New System.Drawing.Size(364, 21)
        Me.cboStage.TabIndex = 1
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(301, 102)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 2
        Me.btnApply.Text = "Apply"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'chkUseWeb
        '
        Me.chkUseWeb.AutoSize = True
        Me.chkUseWeb.Location = New System.Drawing.Point(12, 49)
        Me.chkUseWeb.Name = "chkUseWeb"
        Me.chkUseWeb.Size = New System.Drawing.Size(71, 17)
        Me.chkUseWeb.TabIndex = 3
        Me.chkUseWeb.Text = "Use Web"
        Me.chkUseWeb.UseVisualStyleBackColor = True
        '
        'GRdebug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(388, 137)
        Me.Controls.Add(Me.chkUseWeb)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.cboStage)
        Me.Controls.Add(Me.btnLoadDump)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "GRdebug"
        Me.Text = "Debug"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnLoadDump As System.Windows.Forms.Button
    Friend WithEvents cboStage As System.Windows.Forms.ComboBox
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents chkUseWeb As System.Windows.Forms.CheckBox
    Friend WithEvents fldBrowse As System.Windows.Forms.FolderBrowserDialog
End Class
