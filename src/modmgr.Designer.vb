<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class modmgr

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        With Me.Label1
            .Location = New System.Drawing.Point(16, 16)
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!)
            .Name = "Label1"
            .Size = New System.Drawing.Size(376, 24)
            .TabIndex = 0
        End With
        '
        'Label2
        '
        With Me.Label2
            .Location = New System.Drawing.Point(16, 48)
            .Name = "Label2"
            .Size = New System.Drawing.Size(376, 24)
            .TabIndex = 1
        End With
        '
        'Button1
        '
        With Me.Button1
            .FlatStyle = System.Windows.Forms.FlatStyle.Flat
            .Location = New System.Drawing.Point(192, 88)
            .Name = "Button1"
            .Size = New System.Drawing.Size(96, 32)
            .TabIndex = 2
            .Text = "Remove"
        End With
        '
        'Button2
        '
        With Me.Button2
            .FlatStyle = System.Windows.Forms.FlatStyle.Flat
            .Location = New System.Drawing.Point(296, 88)
            .Name = "Button2"
            .Size = New System.Drawing.Size(96, 32)
            .TabIndex = 3
            .Text = "Close"
        End With
        '
        'modmgr
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(408, 136)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "modmgr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Additional Dependency Manager"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
