<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordsSelection2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordsSelection2))
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TxtLastDate = New System.Windows.Forms.DateTimePicker
        Me.txtFirstDate = New System.Windows.Forms.DateTimePicker
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.CBFormState = New System.Windows.Forms.ComboBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TxtLastDate)
        Me.GroupBox7.Controls.Add(Me.txtFirstDate)
        Me.GroupBox7.Controls.Add(Me.cmdDelete)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.Label39)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(314, 74)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        '
        'TxtLastDate
        '
        Me.TxtLastDate.CalendarFont = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLastDate.CustomFormat = "dd/MM/yyyy"
        Me.TxtLastDate.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLastDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TxtLastDate.Location = New System.Drawing.Point(124, 34)
        Me.TxtLastDate.Name = "TxtLastDate"
        Me.TxtLastDate.ShowUpDown = True
        Me.TxtLastDate.Size = New System.Drawing.Size(101, 23)
        Me.TxtLastDate.TabIndex = 1017
        Me.TxtLastDate.Value = New Date(2013, 1, 8, 0, 0, 0, 0)
        '
        'txtFirstDate
        '
        Me.txtFirstDate.CalendarFont = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstDate.CustomFormat = "dd/MM/yyyy"
        Me.txtFirstDate.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtFirstDate.Location = New System.Drawing.Point(14, 34)
        Me.txtFirstDate.Name = "txtFirstDate"
        Me.txtFirstDate.ShowUpDown = True
        Me.txtFirstDate.Size = New System.Drawing.Size(101, 23)
        Me.txtFirstDate.TabIndex = 1016
        Me.txtFirstDate.Value = New Date(2013, 1, 8, 0, 0, 0, 0)
        '
        'cmdDelete
        '
        Me.cmdDelete.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Image = CType(resources.GetObject("cmdDelete.Image"), System.Drawing.Image)
        Me.cmdDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.Location = New System.Drawing.Point(233, 20)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(73, 41)
        Me.cmdDelete.TabIndex = 1015
        Me.cmdDelete.Text = "       &Del  "
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(121, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Enter Last Date:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(11, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(94, 15)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "Enter First Date:"
        '
        'CBFormState
        '
        Me.CBFormState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBFormState.ForeColor = System.Drawing.Color.Black
        Me.CBFormState.FormattingEnabled = True
        Me.CBFormState.Items.AddRange(New Object() {"Delete", "Print"})
        Me.CBFormState.Location = New System.Drawing.Point(122, 62)
        Me.CBFormState.Name = "CBFormState"
        Me.CBFormState.Size = New System.Drawing.Size(86, 21)
        Me.CBFormState.TabIndex = 1017
        Me.CBFormState.Visible = False
        '
        'cmdPrint
        '
        Me.cmdPrint.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.Image = CType(resources.GetObject("cmdPrint.Image"), System.Drawing.Image)
        Me.cmdPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.Location = New System.Drawing.Point(245, 24)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(73, 41)
        Me.cmdPrint.TabIndex = 1018
        Me.cmdPrint.Text = "         &Print"
        Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPrint.UseVisualStyleBackColor = True
        Me.cmdPrint.Visible = False
        '
        'RecordsSelection2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(335, 86)
        Me.Controls.Add(Me.CBFormState)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.GroupBox7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RecordsSelection2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrideFen"
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TxtLastDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtFirstDate As System.Windows.Forms.DateTimePicker
    Public WithEvents CBFormState As System.Windows.Forms.ComboBox
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
End Class
