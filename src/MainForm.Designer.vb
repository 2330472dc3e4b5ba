<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
	Inherits System.Windows.Forms.Form
	
    Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	
	
	Public BitLabelA() As System.Windows.Forms.Label
	Public BitLabelB() As System.Windows.Forms.Label
	Public BitLabelC() As System.Windows.Forms.Label
	Public BitLabelD() As System.Windows.Forms.Label
	Public LevelImage() As System.Windows.Forms.PictureBox
	Public OutButton() As System.Windows.Forms.CheckBox
	Private DoUpdate As Boolean
	Public DetectOK As Boolean
	Private Const ERROR_SUCCESS As Integer = 0
End Class
