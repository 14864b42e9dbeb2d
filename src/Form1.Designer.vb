Partial Class Form1
#Region " Windows Form Designer generated code "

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblp1 As System.Windows.Forms.Label
    Friend WithEvents lblp2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblp3 As System.Windows.Forms.Label
    Friend WithEvents lblp4 As System.Windows.Forms.Label
    Friend WithEvents lblp5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblp6 As System.Windows.Forms.Label
    Friend WithEvents txtN1 As System.Windows.Forms.TextBox
    Friend WithEvents txtN2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtN3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblp1 = New System.Windows.Forms.Label
        Me.lblp2 = New System.Windows.Forms.Label
        Me.lblp3 = New System.Windows.Forms.Label
        Me.lblp4 = New System.Windows.Forms.Label
        Me.lblp5 = New System.Windows.Forms.Label
        Me.lblp6 = New System.Windows.Forms.Label
        Me.txtN2 = New System.Windows.Forms.TextBox
        Me.txtN1 = New System.Windows.Forms.TextBox
        Me.txtN3 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter three names:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Name 1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(184, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Name 2"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(336, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Name 3"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(296, 326)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(184, 40)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Show permutations"
        '
        'lblp1
        '
        Me.lblp1.Location = New System.Drawing.Point(24, 158)
        Me.lblp1.Name = "lblp1"
        Me.lblp1.Size = New System.Drawing.Size(464, 23)
        Me.lblp1.TabIndex = 5
        '
        'lblp2
        '
        Me.lblp2.Location = New System.Drawing.Point(24, 182)
        Me.lblp2.Name = "lblp2"
        Me.lblp2.Size = New System.Drawing.Size(464, 23)
        Me.lblp2.TabIndex = 6
        '
        'lblp3
        '
        Me.lblp3.Location = New System.Drawing.Point(24, 206)
        Me.lblp3.Name = "lblp3"
        Me.lblp3.Size = New System.Drawing.Size(464, 23)
        Me.lblp3.TabIndex = 7
        '
        'lblp4
        '
        Me.lblp4.Location = New System.Drawing.Point(24, 230)
        Me.lblp4.Name = "lblp4"
        Me.lblp4.Size = New System.Drawing.Size(464, 23)
        Me.lblp4.TabIndex = 8
        '
        'lblp5
        '
        Me.lblp5.Location = New System.Drawing.Point(24, 278)
        Me.lblp5.Name = "lblp5"
        Me.lblp5.Size = New System.Drawing.Size(464, 23)
        Me.lblp5.TabIndex = 9
        '
        'lblp6
        '
        Me.lblp6.Location = New System.Drawing.Point(24, 254)
        Me.lblp6.Name = "lblp6"
        Me.lblp6.Size = New System.Drawing.Size(464, 23)
        Me.lblp6.TabIndex = 10
        '
        'txtN2
        '
        Me.txtN2.Location = New System.Drawing.Point(184, 86)
        Me.txtN2.Name = "txtN2"
        Me.txtN2.Size = New System.Drawing.Size(128, 29)
        Me.txtN2.TabIndex = 1
        Me.txtN2.Text = ""
        '
        'txtN1
        '
        Me.txtN1.Location = New System.Drawing.Point(24, 86)
        Me.txtN1.Name = "txtN1"
        Me.txtN1.Size = New System.Drawing.Size(128, 29)
        Me.txtN1.TabIndex = 0
        Me.txtN1.Text = ""
        '
        'txtN3
        '
        Me.txtN3.Location = New System.Drawing.Point(336, 86)
        Me.txtN3.Name = "txtN3"
        Me.txtN3.Size = New System.Drawing.Size(128, 29)
        Me.txtN3.TabIndex = 2
        Me.txtN3.Text = ""
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(9, 22)
        Me.ClientSize = New System.Drawing.Size(512, 389)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtN3, Me.txtN1, Me.txtN2, Me.lblp6, Me.lblp5, Me.lblp4, Me.lblp3, Me.lblp2, Me.lblp1, Me.Button1, Me.Label4, Me.Label3, Me.Label2, Me.Label1})
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "String variables"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
