<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5_SerialNo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TBS1 = New System.Windows.Forms.TextBox()
        Me.TBS2 = New System.Windows.Forms.TextBox()
        Me.TBS3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ButtonFunction1 = New System.Windows.Forms.Button()
        Me.ButtonFunction2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(4, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 20)
        Me.Label1.Text = "Product ID:"
        '
        'TBS1
        '
        Me.TBS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TBS1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.TBS1.Location = New System.Drawing.Point(3, 83)
        Me.TBS1.Name = "TBS1"
        Me.TBS1.Size = New System.Drawing.Size(49, 26)
        Me.TBS1.TabIndex = 0
        '
        'TBS2
        '
        Me.TBS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TBS2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.TBS2.Location = New System.Drawing.Point(70, 83)
        Me.TBS2.Name = "TBS2"
        Me.TBS2.Size = New System.Drawing.Size(62, 26)
        Me.TBS2.TabIndex = 1
        '
        'TBS3
        '
        Me.TBS3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TBS3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.TBS3.Location = New System.Drawing.Point(148, 83)
        Me.TBS3.Name = "TBS3"
        Me.TBS3.Size = New System.Drawing.Size(88, 26)
        Me.TBS3.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(55, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 20)
        Me.Label2.Text = "-"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(135, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(10, 20)
        Me.Label3.Text = "-"
        '
        'ButtonExit
        '
        Me.ButtonExit.BackColor = System.Drawing.Color.Red
        Me.ButtonExit.Location = New System.Drawing.Point(4, 237)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(72, 33)
        Me.ButtonExit.TabIndex = 9
        Me.ButtonExit.TabStop = False
        Me.ButtonExit.Text = "Exit"
        '
        'ButtonFunction1
        '
        Me.ButtonFunction1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonFunction1.Location = New System.Drawing.Point(82, 237)
        Me.ButtonFunction1.Name = "ButtonFunction1"
        Me.ButtonFunction1.Size = New System.Drawing.Size(72, 33)
        Me.ButtonFunction1.TabIndex = 13
        Me.ButtonFunction1.TabStop = False
        Me.ButtonFunction1.Text = "Save"
        '
        'ButtonFunction2
        '
        Me.ButtonFunction2.Location = New System.Drawing.Point(160, 237)
        Me.ButtonFunction2.Name = "ButtonFunction2"
        Me.ButtonFunction2.Size = New System.Drawing.Size(72, 33)
        Me.ButtonFunction2.TabIndex = 17
        Me.ButtonFunction2.TabStop = False
        '
        'Form5_SerialNo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Orange
        Me.ClientSize = New System.Drawing.Size(238, 295)
        Me.Controls.Add(Me.ButtonFunction2)
        Me.Controls.Add(Me.ButtonFunction1)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TBS3)
        Me.Controls.Add(Me.TBS2)
        Me.Controls.Add(Me.TBS1)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5_SerialNo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TBS1 As System.Windows.Forms.TextBox
    Friend WithEvents TBS2 As System.Windows.Forms.TextBox
    Friend WithEvents TBS3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ButtonFunction1 As System.Windows.Forms.Button
    Friend WithEvents ButtonFunction2 As System.Windows.Forms.Button
End Class
