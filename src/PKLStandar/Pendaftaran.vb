' Designer-style partial form class that declares WithEvents fields for labels, Qios input
' controls, a panel, a column header and a camera button, and a constructor that calls
' InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Pendaftaran
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets any Handles clauses attach automatically whenever a
    ''' field is assigned.
    ''' </summary>
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TxtNmPrestasi As Qios.DevSuite.Components.QInputBox
    Friend WithEvents TxtKdPrestasi As Qios.DevSuite.Components.QTextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents QPanel6 As Qios.DevSuite.Components.QPanel
    Friend WithEvents CmdKamera As Qios.DevSuite.Components.QButton

    ''' <summary>
    ''' These fields stay Nothing until InitializeComponent runs, so it must come first in the
    ''' constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
