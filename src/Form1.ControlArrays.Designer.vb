Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Text41 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Text42 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Text43 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 
End Class
