Public Partial Class MainForm
	
	Public Sub New()
		' The Me.InitializeComponent call is required for Windows Forms designer support.
		Me.InitializeComponent()
	End Sub
	
	Sub BtnCalculateClick(sender As Object, e As EventArgs)
		Try
		' Empty, non-numeric or too-large text throws here and reaches the Catch below.
		Dim percent As Decimal = Convert.ToDecimal(txtPercent.Text)
		Dim cost As Decimal = Convert.ToDecimal(txtCost.Text)
		' Math.Round rounds the tax to the cent, half to even, so cost 0.25 at 10% gives tax 0.02.
		Dim taxresult As Decimal = Math.Round(cost * (percent / 100), 2)
		Dim total As Decimal = taxresult + cost
		MessageBox.Show("The total cost is " & total & ".", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
		Catch
			MessageBox.Show("Something went wrong. Make sure you enter numeric characters in both boxes.", "Oops...", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Sub BtnAboutClick(sender As Object, e As EventArgs)
		MessageBox.Show("TaxMagic - an open source, free software tax calculator." & ControlChars.CrLf & "Copyleft 2011 (app by garnetor)" & ControlChars.CrLf & "created with the help of SharpDevelop (icsharpcode)", "About")
	End Sub
End Class
