' Declares a Windows Forms window whose constructor builds its controls through
' InitializeComponent, and keeps a label, text box and panel as WithEvents fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TimerFrm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, event handlers can bind to them with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents LblDurationCabin17 As System.Windows.Forms.Label
    Friend WithEvents TxtSnoCabin17 As System.Windows.Forms.TextBox
    Friend WithEvents PanelCabin17 As System.Windows.Forms.Panel
End Class
