Partial Class Form1
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents lblGross As System.Windows.Forms.Label
    Friend WithEvents lblNet As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtH As System.Windows.Forms.TextBox
    Friend WithEvents txtR As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblTax = New System.Windows.Forms.Label
        Me.lblGross = New System.Windows.Forms.Label
        Me.lblNet = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtH = New System.Windows.Forms.TextBox
        Me.txtR = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtTax = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblTax
        '
        Me.lblTax.Location = New System.Drawing.Point(176, 286)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(128, 32)
        Me.lblTax.TabIndex = 0
        Me.lblTax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGross
        '
        Me.lblGross.Location = New System.Drawing.Point(176, 246)
        Me.lblGross.Name = "lblGross"
        Me.lblGross.Size = New System.Drawing.Size(128, 32)
        Me.lblGross.TabIndex = 1
        Me.lblGross.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNet
        '
        Me.lblNet.Location = New System.Drawing.Point(176, 326)
        Me.lblNet.Name = "lblNet"
        Me.lblNet.Size = New System.Drawing.Size(128, 32)
        Me.lblNet.TabIndex = 2
        Me.lblNet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(64, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Generalized payroll"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(18, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Hours worked:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(42, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Hourly rate:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(96, 286)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 23)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Tax"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(48, 246)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 23)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Gross pay"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(56, 326)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 23)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Net pay"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtH
        '
        Me.txtH.Location = New System.Drawing.Point(202, 86)
        Me.txtH.Name = "txtH"
        Me.txtH.TabIndex = 0
        Me.txtH.Text = ""
        Me.txtH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtR
        '
        Me.txtR.Location = New System.Drawing.Point(202, 126)
        Me.txtR.Name = "txtR"
        Me.txtR.TabIndex = 1
        Me.txtR.Text = ""
        Me.txtR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 398)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 64)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Calculate Pay"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(208, 398)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 64)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Stop"
        '
        'Label7
        '
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(24, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 23)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Tax percent:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTax
        '
        Me.txtTax.Location = New System.Drawing.Point(240, 166)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.Size = New System.Drawing.Size(56, 29)
        Me.txtTax.TabIndex = 2
        Me.txtTax.Text = ""
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(9, 22)
        Me.ClientSize = New System.Drawing.Size(320, 485)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtTax, Me.Label7, Me.Button2, Me.Button1, Me.txtR, Me.txtH, Me.Label6, Me.Label5, Me.Label4, Me.Label3, Me.Label2, Me.Label1, Me.lblNet, Me.lblGross, Me.lblTax})
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "Payroll with constant tax rate"
        Me.ResumeLayout(False)

    End Sub

End Class
