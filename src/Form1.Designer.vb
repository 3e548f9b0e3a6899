<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Die Form überschreibt den Löschvorgang der Basisklasse Dispose, um Komponenten zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents LB_Version As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonFunction1 As System.Windows.Forms.Button
    Friend WithEvents ButtonFunction2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelUser As System.Windows.Forms.Label
    Friend WithEvents LabelDemo As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.LB_Version = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonFunction1 = New System.Windows.Forms.Button()
        Me.ButtonFunction2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelUser = New System.Windows.Forms.Label()
        Me.LabelDemo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem2)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "ProductID"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "User"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(28, 50)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(184, 43)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "t_Zeiterfassung"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(28, 120)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(184, 43)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Show Data"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(6, 237)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(72, 33)
        Me.Button5.TabIndex = 106
        Me.Button5.TabStop = False
        Me.Button5.Text = "Exit"
        '
        'LB_Version
        '
        Me.LB_Version.Location = New System.Drawing.Point(142, 195)
        Me.LB_Version.Name = "LB_Version"
        Me.LB_Version.Size = New System.Drawing.Size(89, 26)
        Me.LB_Version.Text = "t_Version"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 26)
        Me.Label1.Text = "(c) DRAROLIO"
        '
        'ButtonFunction1
        '
        Me.ButtonFunction1.BackColor = System.Drawing.Color.White
        Me.ButtonFunction1.Location = New System.Drawing.Point(81, 237)
        Me.ButtonFunction1.Name = "ButtonFunction1"
        Me.ButtonFunction1.Size = New System.Drawing.Size(72, 33)
        Me.ButtonFunction1.TabIndex = 112
        Me.ButtonFunction1.TabStop = False
        Me.ButtonFunction1.Text = "Info"
        '
        'ButtonFunction2
        '
        Me.ButtonFunction2.Location = New System.Drawing.Point(159, 237)
        Me.ButtonFunction2.Name = "ButtonFunction2"
        Me.ButtonFunction2.Size = New System.Drawing.Size(72, 33)
        Me.ButtonFunction2.TabIndex = 113
        Me.ButtonFunction2.TabStop = False
        Me.ButtonFunction2.Text = "DateTime"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 20)
        Me.Label3.Text = "User:"
        '
        'LabelUser
        '
        Me.LabelUser.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.LabelUser.ForeColor = System.Drawing.Color.Yellow
        Me.LabelUser.Location = New System.Drawing.Point(65, 214)
        Me.LabelUser.Name = "LabelUser"
        Me.LabelUser.Size = New System.Drawing.Size(166, 20)
        Me.LabelUser.Text = "gb_User"
        '
        'LabelDemo
        '
        Me.LabelDemo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelDemo.ForeColor = System.Drawing.Color.Red
        Me.LabelDemo.Location = New System.Drawing.Point(0, 97)
        Me.LabelDemo.Name = "LabelDemo"
        Me.LabelDemo.Size = New System.Drawing.Size(233, 20)
        Me.LabelDemo.Text = "Limited DEMO Version"
        Me.LabelDemo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LabelDemo.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(238, 295)
        Me.Controls.Add(Me.LabelDemo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelUser)
        Me.Controls.Add(Me.ButtonFunction2)
        Me.Controls.Add(Me.ButtonFunction1)
        Me.Controls.Add(Me.LB_Version)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.MaximizeBox = False
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "WIN CE PZE Mobil"
        Me.ResumeLayout(False)

    End Sub

End Class
