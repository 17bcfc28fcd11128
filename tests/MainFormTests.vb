Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' One class, so that xunit runs these WinForms tests one at a time.
Public Class MainFormTests

	' Clicks the named button on a shown MainForm after typing cost and percent, and returns the
	' caption and text of the message box that the click opens; a timer reads and closes the box.
	Private Shared Function ClickAndReadBox(button As String, Optional cost As String = "", Optional percent As String = "") As String()
		Dim form As New MainForm()
		form.Show()
		form.Controls("txtCost").Text = cost
		form.Controls("txtPercent").Text = percent
		Dim seen As String() = Nothing
		Dim timer As New Timer With {.Interval = 100}
		AddHandler timer.Tick, Sub()
			For Each box As Form In Application.OpenForms
				If box IsNot form Then
					timer.Stop()
					seen = {box.Text, CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))}
					box.Close()
					Exit For
				End If
			Next
		End Sub
		timer.Start()
		CType(form.Controls(button), Button).PerformClick()
		timer.Dispose()
		form.Close()
		Return seen
	End Function

	<Fact>
	Public Sub StartOpensMainWindow()
		Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TaxMagic.exe") & """") With {.UseShellExecute = False, .RedirectStandardError = True}
		Using program As Process = Process.Start(info)
			Dim ended As Boolean = program.WaitForExit(4000)
			If Not ended Then program.Kill()
			Dim errors As String = program.StandardError.ReadToEnd()
			Assert.False(ended, errors)
			Assert.DoesNotContain("Exception", errors)
		End Using
	End Sub

	<Fact>
	Public Sub CalculateShowsCostPlusTax()
		Assert.Equal({"Result", "The total cost is 21.64."}, ClickAndReadBox("btnCalculate", "19.99", "8.25"))
	End Sub

	<Fact>
	Public Sub CalculateWithNonNumericTextShowsError()
		Assert.Equal("Oops...", ClickAndReadBox("btnCalculate", "25", "ten")(0))
	End Sub

	<Fact>
	Public Sub AboutShowsAboutBox()
		Dim seen As String() = ClickAndReadBox("btnAbout")
		Assert.Equal("About", seen(0))
		Assert.StartsWith("TaxMagic - an open source, free software tax calculator.", seen(1))
	End Sub
End Class
