Partial Class SudokuForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents _CellH_8 As System.Windows.Forms.TextBox
	Public WithEvents _CellG_8 As System.Windows.Forms.TextBox
	Public WithEvents _CellI_7 As System.Windows.Forms.TextBox
	Public WithEvents _CellH_7 As System.Windows.Forms.TextBox
	Public WithEvents _CellG_7 As System.Windows.Forms.TextBox
	Public WithEvents _BlokX_0 As System.Windows.Forms.GroupBox
	Public WithEvents _CellA_7 As System.Windows.Forms.TextBox
	Public WithEvents _CellB_7 As System.Windows.Forms.TextBox
	Public WithEvents _CellC_7 As System.Windows.Forms.TextBox
	Public WithEvents _CellA_8 As System.Windows.Forms.TextBox
	Public WithEvents _CellB_8 As System.Windows.Forms.TextBox
	Public WithEvents _CellC_8 As System.Windows.Forms.TextBox
	Public WithEvents _CellA_9 As System.Windows.Forms.TextBox
	Public WithEvents _CellB_9 As System.Windows.Forms.TextBox
	Public WithEvents _CellC_9 As System.Windows.Forms.TextBox
	Public WithEvents _BlokV_0 As System.Windows.Forms.GroupBox
	Public WithEvents _CellA_1 As System.Windows.Forms.TextBox
	Public WithEvents _CellB_1 As System.Windows.Forms.TextBox
	Public WithEvents _CellC_1 As System.Windows.Forms.TextBox
	Public WithEvents _CellA_2 As System.Windows.Forms.TextBox
	Public WithEvents _CellB_2 As System.Windows.Forms.TextBox
	Public WithEvents _CellC_2 As System.Windows.Forms.TextBox
	Public WithEvents _CellA_3 As System.Windows.Forms.TextBox
	Public WithEvents _CellB_3 As System.Windows.Forms.TextBox
	Public WithEvents _CellC_3 As System.Windows.Forms.TextBox
	Public WithEvents _BlokP_0 As System.Windows.Forms.GroupBox
	Public WithEvents _Sudoku_0 As System.Windows.Forms.GroupBox
	Public WithEvents BlokP As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents BlokQ As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents BlokR As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents BlokS As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents BlokV As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents BlokW As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents BlokX As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents CellA As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CellB As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CellC As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CellD As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CellE As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CellF As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CellG As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CellH As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents CellI As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Oplos As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Sudoku As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
#End Region 
End Class
