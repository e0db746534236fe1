<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordsSelection1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RecordsSelection1))
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.TxtFirstSNo = New System.Windows.Forms.TextBox
        Me.txtLastSNo = New System.Windows.Forms.TextBox
        Me.CBFormState = New System.Windows.Forms.ComboBox
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.cmdPrint)
        Me.GroupBox7.Controls.Add(Me.cmdDelete)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.Label39)
        Me.GroupBox7.Controls.Add(Me.TxtFirstSNo)
        Me.GroupBox7.Controls.Add(Me.txtLastSNo)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(314, 74)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'cmdPrint
        '
        Me.cmdPrint.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.Image = CType(resources.GetObject("cmdPrint.Image"), System.Drawing.Image)
        Me.cmdPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.Location = New System.Drawing.Point(235, 21)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(73, 41)
        Me.cmdPrint.TabIndex = 1016
        Me.cmdPrint.Text = "         &Print"
        Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPrint.UseVisualStyleBackColor = True
        Me.cmdPrint.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(87, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Enter Last SNo:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(11, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(90, 15)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "Enter First SNo:"
        '
        'TxtFirstSNo
        '
        Me.TxtFirstSNo.BackColor = System.Drawing.Color.White
        Me.TxtFirstSNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtFirstSNo.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFirstSNo.Location = New System.Drawing.Point(11, 36)
        Me.TxtFirstSNo.Name = "TxtFirstSNo"
        Me.TxtFirstSNo.Size = New System.Drawing.Size(105, 22)
        Me.TxtFirstSNo.TabIndex = 0
        '
        'txtLastSNo
        '
        Me.txtLastSNo.BackColor = System.Drawing.Color.White
        Me.txtLastSNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLastSNo.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastSNo.Location = New System.Drawing.Point(122, 36)
        Me.txtLastSNo.Name = "txtLastSNo"
        Me.txtLastSNo.Size = New System.Drawing.Size(105, 22)
        Me.txtLastSNo.TabIndex = 1
        '
        'CBFormState
        '
        Me.CBFormState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBFormState.ForeColor = System.Drawing.Color.Black
        Me.CBFormState.FormattingEnabled = True
        Me.CBFormState.Items.AddRange(New Object() {"Delete", "Print"})
        Me.CBFormState.Location = New System.Drawing.Point(83, 66)
        Me.CBFormState.Name = "CBFormState"
        Me.CBFormState.Size = New System.Drawing.Size(86, 21)
        Me.CBFormState.TabIndex = 177
        Me.CBFormState.Visible = False
        '
        'RecordsSelection1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(335, 86)
        Me.Controls.Add(Me.CBFormState)
        Me.Controls.Add(Me.GroupBox7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RecordsSelection1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrideFen"
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLastSNo As System.Windows.Forms.TextBox
    Friend WithEvents TxtFirstSNo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents CBFormState As System.Windows.Forms.ComboBox
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
End Class
