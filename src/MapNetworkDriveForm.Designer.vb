<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MapNetworkDriveForm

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
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        With Me.Label1
            .Location = New System.Drawing.Point(16, 16)
            .Name = "Label1"
            .Size = New System.Drawing.Size(96, 24)
            .TabIndex = 0
            .Text = "Drive:"
        End With
        '
        'TextBox1
        '
        With Me.TextBox1
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
            .ForeColor = System.Drawing.Color.White
            .Location = New System.Drawing.Point(120, 16)
            .Name = "TextBox1"
            .Size = New System.Drawing.Size(48, 20)
            .TabIndex = 1
            .Text = "Z:"
        End With
        '
        'Label2
        '
        With Me.Label2
            .Location = New System.Drawing.Point(16, 48)
            .Name = "Label2"
            .Size = New System.Drawing.Size(96, 24)
            .TabIndex = 2
            .Text = "Network path:"
        End With
        '
        'TextBox2
        '
        With Me.TextBox2
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
            .ForeColor = System.Drawing.Color.White
            .Location = New System.Drawing.Point(120, 48)
            .Name = "TextBox2"
            .Size = New System.Drawing.Size(272, 20)
            .TabIndex = 3
        End With
        '
        'Button1
        '
        With Me.Button1
            .FlatStyle = System.Windows.Forms.FlatStyle.Flat
            .Location = New System.Drawing.Point(296, 88)
            .Name = "Button1"
            .Size = New System.Drawing.Size(96, 32)
            .TabIndex = 4
            .Text = "Map"
        End With
        '
        'Button2
        '
        With Me.Button2
            .FlatStyle = System.Windows.Forms.FlatStyle.Flat
            .Location = New System.Drawing.Point(192, 88)
            .Name = "Button2"
            .Size = New System.Drawing.Size(96, 32)
            .TabIndex = 5
            .Text = "Cancel"
        End With
        '
        'MapNetworkDriveForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(408, 136)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "MapNetworkDriveForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Map Network Drive"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
