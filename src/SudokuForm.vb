Option Strict Off
Option Explicit On

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class SudokuForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Visual Studio regenerates this region when the form is changed in the designer, so hand
	''' edits inside it can be lost.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Managed components are released only on an explicit Dispose. When the call comes from
		' finalization (Disposing False), other managed objects may already be gone, so they are
		' left alone.
		If Disposing Then
			' components may never have been assigned, so it is checked before use.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs whether or not Disposing is set, so the base form always gets to release its own
		' resources.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Not declared WithEvents, so its events cannot be bound with Handles clauses.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets Handles clauses attach to this control. Assigning another control to the
	''' field moves those handlers to the new control.
	''' </summary>
	Public WithEvents Opmerk As System.Windows.Forms.TextBox
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents BevInvoerCommand As System.Windows.Forms.Button
	Public WithEvents InvoerCommand As System.Windows.Forms.Button
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Invoer As System.Windows.Forms.GroupBox
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Check_uitproberen As System.Windows.Forms.CheckBox
	Public WithEvents HerstartCommand As System.Windows.Forms.Button
	Public WithEvents Check_module As System.Windows.Forms.CheckBox
#End Region
	''' <summary>
	''' Short holds at most 32767. VB checks integer overflow by default, so a value pushed past
	''' that throws an OverflowException instead of wrapping.
	''' </summary>
	Public rij As Short
	Public kol As Short
	Public uitzrij As Short
	Public uitzkol As Short
	Public uitz_gedaan As Short
	Public ctrl_NKD As Short
	''' <summary>
	''' Bounds of 9 in VB mean 0 to 9, so this holds 10 × 10 = 100 slots, and a 9×9 grid fits
	''' whether it is indexed from 0 or from 1. Elements are Nothing until set. With Option Strict
	''' Off every read is late-bound, so a type mismatch shows up only at run time.
	''' </summary>
	Private tab_SUDO(9, 9) As Object
	''' <summary>
	''' Same bounds as tab_SUDO, so any index pair valid there is valid here.
	''' </summary>
	Private tab_kopie_SUDO(9, 9) As Object
	Private tab_SUDO_NR(9) As Object
	''' <summary>
	''' Three dimensions of 0 to 9 give 10 × 10 × 10 = 1000 Object slots, all starting as Nothing.
	''' </summary>
	Private tab_Uitzonder(9, 9, 9) As Object
	Private gtp(3) As Object
	Private tab_AGVM(3) As Object
	''' <summary>
	''' Bounds 0 to 3 and 0 to 2 give 4 × 3 = 12 slots.
	''' </summary>
	Private tab_TZL(3, 2) As Object
	Private tab_locatie(9) As Object
	''' <summary>
	''' Bounds 0 to 9 and 0 to 2 give 10 × 3 = 30 slots.
	''' </summary>
	Private tab_legeplek(9, 2) As Object
	Private tab_naked_adm(9, 9) As Object
	Private tab_nakedMOG(9) As Object
	''' <summary>
	''' Bounds 0 to 27 and 0 to 4 give 28 × 5 = 140 slots.
	''' </summary>
	Private tab_uitprobeerpaar(27, 4) As Object
	Public aglb As Short
	Public pos As Short
	Public teller As Short
	Public agvm As Short
	Public tzcl As Short
	Public baan As Short
	Public agfalse As Short
	Public herhaal As Short
	Public H As Short
	Public posUPR As Short
	Public UP As Short
	Public posUPK As Short
	''' <summary>
	''' String fields start as Nothing, not as an empty string, until code assigns them.
	''' </summary>
	Public uitzMOG As String
	Public MOG As String
	Public locatie As String
	Public herstel_MOG As String
	Public uitprobeeroptie1 As String
	Public uitprobeeroptie2 As String
	Public up1 As String
	Public up2 As String
	''' <summary>
	''' Boolean fields start as False, so every flag reads as off until code sets it.
	''' </summary>
	Public GEVMOG As Boolean
	Public GEV As Boolean
	Public GEVBLOKL As Boolean
	Public HORIZON As Boolean
	Public GELIJKAAN As Boolean
	Public EOT As Boolean
	Public GEVELEMENT As Boolean
	Public GEENLEGEPLEK As Boolean
	Public NWGETAL As Boolean
	Public KOMPLEET As Boolean
	Public CONTROL_UITZ As Boolean
	Public CONTROL_NAKED As Boolean
	Public GESPLETEN As Boolean
	Public PROBEERUIT_OOIT As Boolean
	Public PROBEERUIT As Boolean
	Public PROBEERUIT_ONTHOUDEN As Boolean
	Private K As Short
	Private R As Short
	Private O As Short
	Private MySudokuFile As String
	Public FileAanwezig As Boolean
	Private nextline As String
	Private eerste As String
End Class
