' Drives MainForm as the program creates it: shown, its controls found by name, its buttons clicked.
' Expected numbers are formatted with FormatNumber, so they follow the machine's culture as the form does.
Public Class MainFormTests
	Implements IDisposable

	''' <summary>
	''' xUnit builds a new instance for each test, so every test starts with its own unfilled form.
	''' </summary>
	Private ReadOnly form As New MainForm()

	Public Sub New()
		' PerformClick does nothing on a button that is not visible, so the form must be shown
		' before any click.
		form.Show()
	End Sub

	Public Sub Dispose() Implements IDisposable.Dispose
		form.Dispose()
	End Sub

	Private Function Feld(name As String) As Control
		' The True argument also searches nested containers such as group boxes; an unknown name
		' throws at the index instead of returning Nothing.
		Return form.Controls.Find(name, True)(0)
	End Function

	Private Sub Klicken(name As String)
		CType(Feld(name), Button).PerformClick()
	End Sub

	' Clicks and closes the message box that the click opens; True if one opened.
	Private Function KlickenMitMeldung(name As String) As Boolean
		Dim gemeldet = False
		' The message box is modal, so PerformClick blocks until it closes; this timer ticks
		' inside that modal loop and closes it every 100 ms until found.
		Dim uhr As New Timer With {.Interval = 100}
		AddHandler uhr.Tick, Sub()
			                     Dim meldung = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
			                     ' Any open form other than the main one is taken as the message
			                     ' box; all three statements run only when one is found.
			                     If meldung IsNot Nothing Then gemeldet = True : uhr.Stop() : meldung.Close()
		                     End Sub
		uhr.Start()
		Klicken(name)
		uhr.Dispose()
		Return gemeldet
	End Function

	<Fact>
	Public Sub StartZeigtTitelKopfbildUndIcon()
		Assert.Equal("Slotcar Übersetzungs Rechner", form.Text)
		Assert.NotNull(CType(Feld("pictureBox1"), PictureBox).Image)
		Assert.NotNull(form.Icon)
	End Sub

	<Fact>
	Public Sub UmfangBerechnen()
		Feld("txtReifenDurchmesser").Text = "26"
		Klicken("btnUmfangBerechnen")
		' 26 × π ≈ 81.68, and the click also copies it into the distance group's circumference
		' field.
		Assert.Equal(FormatNumber(81.68, 2), Feld("txtReifenUmfangErgebnis").Text)
		Assert.Equal(FormatNumber(81.68, 2), Feld("txtReifenumfang").Text)
		Feld("txtReifenDurchmesser").Text = ""
		' An empty diameter must raise a message and leave the earlier result unchanged.
		Assert.True(KlickenMitMeldung("btnUmfangBerechnen"))
		Assert.Equal(FormatNumber(81.68, 2), Feld("txtReifenUmfangErgebnis").Text)
	End Sub

	<Fact>
	Public Sub UebersetzungBerechnen()
		Feld("txtRitzel").Text = "9"
		Feld("txtZahnrad").Text = "27"
		Klicken("btnUebersetzungBerechnen")
		' 27 / 9 = 3, also copied into the distance group's ratio field.
		Assert.Equal(FormatNumber(3, 2), Feld("txtUebersetzungErgebnis").Text)
		Assert.Equal(FormatNumber(3, 2), Feld("txtUebersetzung").Text)
		Feld("txtZahnrad").Text = "x"
		Assert.True(KlickenMitMeldung("btnUebersetzungBerechnen"))
		Assert.Equal(FormatNumber(3, 2), Feld("txtUebersetzungErgebnis").Text)
	End Sub

	<Fact>
	Public Sub UebersetzungMitRitzelNullIstUnendlich()
		Feld("txtRitzel").Text = "0"
		Feld("txtZahnrad").Text = "27"
		Klicken("btnUebersetzungBerechnen")
		' Dividing 27 by 0 as Double gives infinity rather than an error message.
		Assert.Equal(FormatNumber(Double.PositiveInfinity, 2), Feld("txtUebersetzungErgebnis").Text)
	End Sub

	<Fact>
	Public Sub WegstreckeAusDenFeldernDerGruppe()
		Feld("txtReifenumfang").Text = "100"
		Feld("txtUebersetzung").Text = "4"
		Klicken("btnWegBerechnen")
		' Distance is circumference divided by ratio: 100 / 4 = 25.
		Assert.Equal(FormatNumber(25, 2), Feld("txtWegErgebnis").Text)
		Feld("txtReifenumfang").Text = ""
		Assert.True(KlickenMitMeldung("btnWegBerechnen"))
		Assert.Equal(FormatNumber(25, 2), Feld("txtWegErgebnis").Text)
	End Sub

	<Fact>
	Public Sub NeueKombinationLeertAlleFelder()
		Feld("txtReifenDurchmesser").Text = "26"
		Feld("txtRitzel").Text = "9"
		Feld("txtZahnrad").Text = "27"
		Klicken("btnUmfangBerechnen")
		Klicken("btnUebersetzungBerechnen")
		Klicken("btnWegBerechnen")
		' The earlier clicks chain into this one: 81.68 / 3 ≈ 27.23.
		Assert.Equal(FormatNumber(27.23, 2), Feld("txtWegErgebnis").Text)
		Klicken("btnNeueRechnung")
		For Each name In {"txtReifenDurchmesser", "txtReifenUmfangErgebnis", "txtReifenumfang", "txtRitzel",
		                  "txtZahnrad", "txtUebersetzungErgebnis", "txtUebersetzung", "txtWegErgebnis"}
			Assert.Equal("", Feld(name).Text)
		Next
	End Sub

	<Fact>
	Public Sub RechnerBeendenSchliesstDasFenster()
		Klicken("btnClose")
		Assert.True(form.IsDisposed)
	End Sub
End Class
