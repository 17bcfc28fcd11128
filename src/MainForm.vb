Public Partial Class MainForm
	
	Public Sub New()
		' The Me.InitializeComponent call is required for Windows Forms designer support.
		Me.InitializeComponent()
	End Sub
	
	Sub BtnCalculateClick(sender As Object, e As EventArgs)
		Try
		' Empty, decimal or too-large text throws here and reaches the Catch below.
		Dim percent As Integer = Convert.ToInt32(txtPercent.Text)
		Dim cost As Integer = Convert.ToInt32(txtCost.Text)
		' / divides as Double; CInt then rounds half to even, so cost 25 at 10% gives tax 2.
		Dim taxresult As Integer = CInt(cost * (percent / 100))
		Dim total As Integer = taxresult + cost
		MessageBox.Show("The total cost is " & total & ".", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
		Catch
			MessageBox.Show("Something went wrong. Make sure you enter numeric characters in both boxes.", "Oops...", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Sub BtnAboutClick(sender As Object, e As EventArgs)
		MessageBox.Show("TaxMagic - an open source, free software tax calculator." & ControlChars.CrLf & "Copyleft 2011 (app by garnetor)" & ControlChars.CrLf & "created with the help of SharpDevelop (icsharpcode)", "About")
	End Sub
End Class
