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
		' The base Form constructor runs before InitializeComponent, so the control fields
		' declared below are created on a form that is already initialized.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' The container is released only on an explicit Dispose call, when Disposing is True;
		' during finalization other managed objects may already be gone, so they are left alone.
		If Disposing Then
			' The components field stays Nothing when no container was ever created, so it is
			' checked before disposing.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form is disposed last on both paths, after its owned components.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' These controls are public fields, so other code can reach them directly; WithEvents lets
	''' Handles clauses bind to their events.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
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
	''' Short fields start at 0 and Boolean fields at False until code assigns them.
	''' </summary>
	Public rij As Short
	Public kol As Short
	Public uitzrij As Short
	Public uitzkol As Short
	Public uitz_gedaan As Short
	Public ctrl_NKD As Short
	''' <summary>
	''' A VB array bound is the highest index, so each dimension holds indexes 0 through 9, ten
	''' slots, and indexes 1 to 9 fit without offsetting. The elements are Object, so with Option
	''' Strict Off every read and write is late bound and each slot is Nothing until assigned.
	''' </summary>
	Private tab_SUDO(9, 9) As Object
	Private tab_kopie_SUDO(9, 9) As Object
	Private tab_SUDO_NR(9) As Object
	''' <summary>
	''' Three dimensions of ten slots each give 1000 elements.
	''' </summary>
	Private tab_Uitzonder(9, 9, 9) As Object
	Private gtp(3) As Object
	Private tab_AGVM(3) As Object
	Private tab_TZL(3, 2) As Object
	Private tab_locatie(9) As Object
	Private tab_legeplek(9, 2) As Object
	Private tab_naked_adm(9, 9) As Object
	Private tab_nakedMOG(9) As Object
	''' <summary>
	''' This array holds 28 rows by 5 columns, indexed 0 to 27 and 0 to 4.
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
	Public uitzMOG As String
	Public MOG As String
	Public locatie As String
	Public herstel_MOG As String
	Public uitprobeeroptie1 As String
	Public uitprobeeroptie2 As String
	Public up1 As String
	Public up2 As String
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
