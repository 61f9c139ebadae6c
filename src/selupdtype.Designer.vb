Partial Class selupdtype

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
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        With Me.Label1
            .AutoSize = True
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!)
            .Location = New System.Drawing.Point(16, 16)
            .Name = "Label1"
            .Size = New System.Drawing.Size(153, 22)
            .TabIndex = 0
            .Text = "Select Update Type"
        End With
        '
        'RadioButton1
        '
        With Me.RadioButton1
            .Checked = True
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!)
            .Location = New System.Drawing.Point(24, 56)
            .Name = "RadioButton1"
            .Size = New System.Drawing.Size(184, 32)
            .TabIndex = 1
            .TabStop = True
            .Text = "CoreGUI"
        End With
        '
        'RadioButton2
        '
        With Me.RadioButton2
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!)
            .Location = New System.Drawing.Point(24, 88)
            .Name = "RadioButton2"
            .Size = New System.Drawing.Size(376, 56)
            .TabIndex = 2
            .Text = "CoreGUI Update Module"
        End With
        '
        'Button1
        '
        With Me.Button1
            .FlatStyle = System.Windows.Forms.FlatStyle.Flat
            .Location = New System.Drawing.Point(296, 152)
            .Name = "Button1"
            .Size = New System.Drawing.Size(96, 32)
            .TabIndex = 3
            .Text = "OK"
        End With
        '
        'Button2
        '
        With Me.Button2
            .FlatStyle = System.Windows.Forms.FlatStyle.Flat
            .Location = New System.Drawing.Point(192, 152)
            .Name = "Button2"
            .Size = New System.Drawing.Size(96, 32)
            .TabIndex = 4
            .Text = "Cancel"
        End With
        '
        'selupdtype
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(408, 216)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.White
        Me.MaximumSize = New System.Drawing.Size(424, 232)
        Me.MinimumSize = New System.Drawing.Size(424, 232)
        Me.Name = "selupdtype"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Update Type"
        Me.ResumeLayout(False)

    End Sub

End Class
