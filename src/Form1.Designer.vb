<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.cmdEdit = New System.Windows.Forms.Button()
        Me.TxtLastDate = New System.Windows.Forms.DateTimePicker()
        Me.txtFirstDate = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TxtSnoCabin1 = New System.Windows.Forms.TextBox()
        Me.TxtLogoutTimeCabin1 = New System.Windows.Forms.TextBox()
        Me.LblTimeCabin1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TimerCabin1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LblDurationCabin1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmdEdit
        '
        Me.cmdEdit.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.Image = CType(resources.GetObject("cmdEdit.Image"), System.Drawing.Image)
        Me.cmdEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEdit.Location = New System.Drawing.Point(95, 113)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(94, 37)
        Me.cmdEdit.TabIndex = 1
        Me.cmdEdit.Text = "    &Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'TxtLastDate
        '
        Me.TxtLastDate.CalendarFont = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLastDate.CustomFormat = "dd/MM/yyyy"
        Me.TxtLastDate.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLastDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TxtLastDate.Location = New System.Drawing.Point(147, 67)
        Me.TxtLastDate.Name = "TxtLastDate"
        Me.TxtLastDate.ShowUpDown = True
        Me.TxtLastDate.Size = New System.Drawing.Size(101, 23)
        Me.TxtLastDate.TabIndex = 1019
        Me.TxtLastDate.Value = New Date(2013, 1, 8, 0, 0, 0, 0)
        '
        'txtFirstDate
        '
        Me.txtFirstDate.CalendarFont = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstDate.CustomFormat = "dd/MM/yyyy"
        Me.txtFirstDate.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtFirstDate.Location = New System.Drawing.Point(37, 67)
        Me.txtFirstDate.Name = "txtFirstDate"
        Me.txtFirstDate.ShowUpDown = True
        Me.txtFirstDate.Size = New System.Drawing.Size(101, 23)
        Me.txtFirstDate.TabIndex = 1018
        Me.txtFirstDate.Value = New Date(2013, 1, 8, 0, 0, 0, 0)
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(252, 318)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 37)
        Me.Button1.TabIndex = 1020
        Me.Button1.Text = "    &Edit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TxtSnoCabin1
        '
        Me.TxtSnoCabin1.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin1.Location = New System.Drawing.Point(208, 181)
        Me.TxtSnoCabin1.Name = "TxtSnoCabin1"
        Me.TxtSnoCabin1.ReadOnly = True
        Me.TxtSnoCabin1.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin1.TabIndex = 1022
        '
        'TxtLogoutTimeCabin1
        '
        Me.TxtLogoutTimeCabin1.BackColor = System.Drawing.Color.White
        Me.TxtLogoutTimeCabin1.Enabled = False
        Me.TxtLogoutTimeCabin1.Location = New System.Drawing.Point(116, 181)
        Me.TxtLogoutTimeCabin1.Name = "TxtLogoutTimeCabin1"
        Me.TxtLogoutTimeCabin1.ReadOnly = True
        Me.TxtLogoutTimeCabin1.Size = New System.Drawing.Size(86, 20)
        Me.TxtLogoutTimeCabin1.TabIndex = 1021
        '
        'LblTimeCabin1
        '
        Me.LblTimeCabin1.AutoSize = True
        Me.LblTimeCabin1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin1.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin1.Location = New System.Drawing.Point(178, 212)
        Me.LblTimeCabin1.Name = "LblTimeCabin1"
        Me.LblTimeCabin1.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin1.TabIndex = 1024
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(133, 212)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 15)
        Me.Label4.TabIndex = 1023
        Me.Label4.Text = "Login :"
        '
        'TimerCabin1
        '
        Me.TimerCabin1.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'LblDurationCabin1
        '
        Me.LblDurationCabin1.AutoSize = True
        Me.LblDurationCabin1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin1.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin1.Location = New System.Drawing.Point(205, 271)
        Me.LblDurationCabin1.Name = "LblDurationCabin1"
        Me.LblDurationCabin1.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin1.TabIndex = 1026
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(141, 271)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 15)
        Me.Label5.TabIndex = 1025
        Me.Label5.Text = "Duration :"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(410, 382)
        Me.Controls.Add(Me.LblDurationCabin1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LblTimeCabin1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtSnoCabin1)
        Me.Controls.Add(Me.TxtLogoutTimeCabin1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TxtLastDate)
        Me.Controls.Add(Me.txtFirstDate)
        Me.Controls.Add(Me.cmdEdit)
        Me.Name = "Form1"
        Me.Text = "v"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents TxtLastDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtFirstDate As System.Windows.Forms.DateTimePicker
    Private WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TxtSnoCabin1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtLogoutTimeCabin1 As System.Windows.Forms.TextBox
    Friend WithEvents LblTimeCabin1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TimerCabin1 As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LblDurationCabin1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
