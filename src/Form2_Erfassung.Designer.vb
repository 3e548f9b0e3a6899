<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2_Erfassung
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TB_PersId = New System.Windows.Forms.TextBox
        Me.Button_Start = New System.Windows.Forms.Button
        Me.Button_End = New System.Windows.Forms.Button
        Me.LB_Time = New System.Windows.Forms.Label
        Me.LabelCtr = New System.Windows.Forms.Label
        Me.Button_Clr = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 20)
        Me.Label1.Text = "PersonalID / Barcode"
        '
        'TB_PersId
        '
        Me.TB_PersId.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.TB_PersId.Location = New System.Drawing.Point(4, 97)
        Me.TB_PersId.Name = "TB_PersId"
        Me.TB_PersId.Size = New System.Drawing.Size(220, 26)
        Me.TB_PersId.TabIndex = 0
        Me.TB_PersId.TabStop = False
        '
        'Button_Start
        '
        Me.Button_Start.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Start.Location = New System.Drawing.Point(4, 134)
        Me.Button_Start.Name = "Button_Start"
        Me.Button_Start.Size = New System.Drawing.Size(110, 37)
        Me.Button_Start.TabIndex = 1
        Me.Button_Start.Text = "t_Kommt"
        '
        'Button_End
        '
        Me.Button_End.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button_End.Location = New System.Drawing.Point(120, 134)
        Me.Button_End.Name = "Button_End"
        Me.Button_End.Size = New System.Drawing.Size(104, 37)
        Me.Button_End.TabIndex = 2
        Me.Button_End.Text = "t_Geht"
        '
        'LB_Time
        '
        Me.LB_Time.Font = New System.Drawing.Font("Arial", 28.0!, System.Drawing.FontStyle.Bold)
        Me.LB_Time.ForeColor = System.Drawing.Color.Yellow
        Me.LB_Time.Location = New System.Drawing.Point(3, 0)
        Me.LB_Time.Name = "LB_Time"
        Me.LB_Time.Size = New System.Drawing.Size(232, 59)
        Me.LB_Time.Text = "23:59:59"
        '
        'LabelCtr
        '
        Me.LabelCtr.Location = New System.Drawing.Point(4, 184)
        Me.LabelCtr.Name = "LabelCtr"
        Me.LabelCtr.Size = New System.Drawing.Size(75, 20)
        Me.LabelCtr.Text = "-----"
        '
        'Button_Clr
        '
        Me.Button_Clr.Location = New System.Drawing.Point(160, 237)
        Me.Button_Clr.Name = "Button_Clr"
        Me.Button_Clr.Size = New System.Drawing.Size(72, 33)
        Me.Button_Clr.TabIndex = 5
        Me.Button_Clr.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(82, 237)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(72, 33)
        Me.Button3.TabIndex = 4
        Me.Button3.TabStop = False
        Me.Button3.Text = "DataMon."
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(4, 237)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(72, 33)
        Me.Button4.TabIndex = 3
        Me.Button4.TabStop = False
        Me.Button4.Text = "Exit"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Form2_Erfassung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(238, 295)
        Me.Controls.Add(Me.Button_Clr)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.LabelCtr)
        Me.Controls.Add(Me.LB_Time)
        Me.Controls.Add(Me.Button_End)
        Me.Controls.Add(Me.Button_Start)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TB_PersId)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2_Erfassung"
        Me.Text = "Form2_Erfassung"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_PersId As System.Windows.Forms.TextBox
    Friend WithEvents Button_Start As System.Windows.Forms.Button
    Friend WithEvents Button_End As System.Windows.Forms.Button
    Friend WithEvents LB_Time As System.Windows.Forms.Label
    Friend WithEvents LabelCtr As System.Windows.Forms.Label
    Friend WithEvents Button_Clr As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
