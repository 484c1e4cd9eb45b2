<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserForm1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list. 
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer 
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As ToolTip

    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents CommandButton1 As System.Windows.Forms.Button
  
    'NOTE: The following procedure is required by the Windows Form Designer 
    'It can be modified using the Windows Form Designer.  
    '   Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UserForm1))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.CommandButton1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'UserForm1
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ClientSize = New System.Drawing.Size(314, 214)
        Me.Location = New System.Drawing.Point(3, 21)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "UserForm1"
        '
        'Label1
        '
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.Text = "Label1"
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Size = New System.Drawing.Size(248, 96)
        Me.Label1.Location = New System.Drawing.Point(32, 56)
        Me.Label1.TabIndex = 0
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Enabled = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        '
        'CommandButton1
        '
        Me.CommandButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CommandButton1.Text = "Close"
        Me.CommandButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandButton1.Size = New System.Drawing.Size(96, 32)
        Me.CommandButton1.Location = New System.Drawing.Point(120, 168)
        Me.CommandButton1.TabIndex = 1
        Me.CommandButton1.BackColor = System.Drawing.SystemColors.Control
        Me.CommandButton1.CausesValidation = True
        Me.CommandButton1.Enabled = True
        Me.CommandButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandButton1.TabStop = True
        Me.CommandButton1.Name = "CommandButton1"
        Me.Controls.Add(Label1)
        Me.Controls.Add(CommandButton1)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
