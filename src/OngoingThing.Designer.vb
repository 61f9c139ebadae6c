<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OngoingThing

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
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        With Me.Label1
            .AutoSize = True
            .Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!)
            .Location = New System.Drawing.Point(16, 16)
            .Name = "Label1"
            .TabIndex = 0
            .Text = "Ongoing Thing"
        End With
        '
        'TextBox1
        '
        With Me.TextBox1
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
            .ForeColor = System.Drawing.Color.White
            .Location = New System.Drawing.Point(16, 48)
            .Multiline = True
            .Name = "TextBox1"
            .ReadOnly = True
            .ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            .Size = New System.Drawing.Size(376, 200)
            .TabIndex = 1
        End With
        '
        'OngoingThing
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(408, 264)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "OngoingThing"
        Me.Text = "Ongoing Thing"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
