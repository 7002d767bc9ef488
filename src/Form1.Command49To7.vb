' Each handler here responds to one button's Click event, bound through its Handles clause, and
' shows a fixed record for one chemical element by writing literal strings into eleven value
' labels. It then sets seven caption labels to the same foreground color and adds one to a running
' count kept as text in Label1. Nothing is parsed or computed from the element data, so
' placeholders such as "-" and bracketed figures such as "(223)" appear exactly as typed. The
' handlers share no state except the form's controls, and Label1.Text is the only value any of
' them reads back. Every handler overwrites all eleven value labels, so clicks can come in any
' order without leaving part of an earlier record on screen.
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "IDs"
	''' <summary>
	''' All twenty-four handlers here follow the same three steps. First they write the eleven value
	''' labels, then the seven colors, then the counter. A new handler must also set all eleven
	''' labels, or the value shown by the previous click stays visible under the new element's name.
	''' </summary>
	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		' Visual Basic ignores case in member names, so the lowercase ".text" binds to the same
		' Text property as ".Text".
		lblelement.text = "Cs"
		lblnum.text = "55"
		lblname.text = "Cesium"
		lblAtomic.text = "132.9054"
		lblOxidation.text = "+1"
		lblMelting.text = "28.40"
		lblBoiling.text = "669.3"
		lblDensity.text = "1.87"
		lblElectro.text = "0.7"
		lblrad.text = "2.35"
		lblkind.text = "LIQUID"

		' FromOle reads an OLE color, which stores its bytes as blue, green, red. With &HFFFFFF
		' all three channels are 255, which gives white. Setting it again on every click changes
		' nothing after the first click, but it means any later change to these labels' color is
		' undone by the next element click.
		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		' Worked example: if Label1.Text is "4", CDbl gives 4.0, adding 1 gives 5.0, and CStr
		' writes back "5". CDbl uses the current culture. If the text cannot be converted, an
		' InvalidCastException ends the handler here, after the value labels and colors have
		' already changed.
		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	''' <summary>
	''' Same pattern as the other handlers, this time for rubidium. Only the literal strings differ.
	''' </summary>
	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		lblelement.text = "Rb"
		lblnum.text = "37"
		lblname.text = "Rubidium"
		lblAtomic.text = "85.4678"
		lblOxidation.text = "+1"
		' Temperatures are stored as display text, and no unit is attached by this code. Comparing
		' or sorting them would first require conversion.
		lblMelting.text = "38.9"
		lblBoiling.text = "686"
		lblDensity.text = "1.53"
		lblElectro.text = "0.8"
		lblrad.text = "2.16"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	''' <summary>
	''' Several of francium's figures are wrapped in parentheses. Because none of these labels is
	''' ever converted to a number, such text is harmless here, unlike in Label1, which must stay
	''' convertible.
	''' </summary>
	Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
		lblelement.text = "Fr"
		lblnum.text = "87"
		lblname.text = "Francium"
		lblAtomic.text = "(223)"
		lblOxidation.text = "+1"
		lblMelting.text = "(27)"
		lblBoiling.text = "(677)"
		lblDensity.text = "2.4"
		lblElectro.text = "0.7"
		' A single "-" marks a property with no figure. Code that reads these labels later would
		' have to treat "-" as a value that may appear in any field.
		lblrad.text = "-"
		lblkind.text = "LIQUID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	''' <summary>
	''' For darmstadtium, every property label after the atomic weight holds "-". The record then
	''' differs from the others only in its symbol, number, name and weight.
	''' </summary>
	Private Sub Command49_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command49.Click
		lblelement.text = "Ds"
		lblnum.text = "110"
		lblname.text = "Darmstadtium"
		lblAtomic.text = "(269)"
		lblOxidation.text = "-"
		lblMelting.text = "-"
		lblBoiling.text = "-"
		lblDensity.text = "-"
		lblElectro.text = "-"
		lblrad.text = "-"
		' lblkind receives either a one-word state (SOLID, LIQUID or GAS) or this longer phrase.
		' Any code that tests this label must match these exact uppercase strings.
		lblkind.text = "ARTIFICIALLY PREPARED"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	''' <summary>
	''' Same layout as the darmstadtium handler: a bracketed weight, "-" placeholders and the same
	''' kind phrase.
	''' </summary>
	Private Sub Command50_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command50.Click
		lblelement.text = "Uuu"
		lblnum.text = "111"
		lblname.text = "Unununium"
		lblAtomic.text = "(272)"
		lblOxidation.text = "-"
		lblMelting.text = "-"
		lblBoiling.text = "-"
		lblDensity.text = "-"
		lblElectro.text = "-"
		lblrad.text = "-"
		lblkind.text = "ARTIFICIALLY PREPARED"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	''' <summary>
	''' This handler starts with a blank line but otherwise matches the darmstadtium and unununium
	''' handlers field for field.
	''' </summary>
	Private Sub Command51_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command51.Click

		lblelement.text = "Uub"
		lblnum.text = "112"
		lblname.text = "Ununbium"
		lblAtomic.text = "(277)"
		lblOxidation.text = "-"
		lblMelting.text = "-"
		lblBoiling.text = "-"
		lblDensity.text = "-"
		lblElectro.text = "-"
		lblrad.text = "-"
		lblkind.text = "ARTIFICIALLY PREPARED"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	''' <summary>
	''' Same pattern again, for atomic number 113 with a bracketed weight of "(284)".
	''' </summary>
	Private Sub Command57_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command57.Click
		lblelement.text = "Uut"
		lblnum.text = "113"
		lblname.text = "Ununtrium"
		lblAtomic.text = "(284)"
		lblOxidation.text = "-"
		lblMelting.text = "-"
		lblBoiling.text = "-"
		lblDensity.text = "-"
		lblElectro.text = "-"
		lblrad.text = "-"
		lblkind.text = "ARTIFICIALLY PREPARED"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	''' <summary>
	''' Apart from its oxidation text, this record has the same shape as the other artificially
	''' prepared ones.
	''' </summary>
	Private Sub Command63_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command63.Click
		lblelement.text = "Uuq"
		lblnum.text = "114"
		lblname.text = "Ununquadium"
		lblAtomic.text = "(289)"
		' Of the artificially prepared elements in this region, only this one gives an oxidation state
		' other than "-".
		lblOxidation.text = "+4"
		lblMelting.text = "-"
		lblBoiling.text = "-"
		lblDensity.text = "-"
		lblElectro.text = "-"
		lblrad.text = "-"
		lblkind.text = "ARTIFICIALLY PREPARED"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	''' <summary>
	''' This handler closes the region. Its record, number 115, again uses "-" for every property
	''' after the weight.
	''' </summary>
	Private Sub Command69_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command69.Click
		lblelement.text = "Uup"
		lblnum.text = "115"
		lblname.text = "Ununpentium"
		lblAtomic.text = "(288)"
		lblOxidation.text = "-"
		lblMelting.text = "-"
		lblBoiling.text = "-"
		lblDensity.text = "-"
		lblElectro.text = "-"
		lblrad.text = "-"
		lblkind.text = "ARTIFICIALLY PREPARED"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
#End Region
#Region "IIIA"
	''' <summary>
	''' This region opens with boron. Each handler in it still writes the same eleven labels, the
	''' same seven colors and the same counter as the handlers above.
	''' </summary>
	Private Sub Command52_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command52.Click
		lblelement.text = "B"
		lblnum.text = "5"
		lblname.text = "Boron"
		lblAtomic.text = "10.811"
		lblOxidation.text = "+3"
		lblMelting.text = "2300"
		lblBoiling.text = "2550"
		lblDensity.text = "2.35"
		lblElectro.text = "2.0"
		lblrad.text = "0.80"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command53_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command53.Click
		' "Aluminum" is only display text, and no code compares names, so spelling has no effect
		' on behavior.
		lblelement.text = "Al"
		lblnum.text = "13"
		lblname.text = "Aluminum"
		lblAtomic.text = "26.98154"
		lblOxidation.text = "+3"
		lblMelting.text = "660"
		lblBoiling.text = "2467"
		lblDensity.text = "2.70"
		lblElectro.text = "1.5"
		lblrad.text = "1.25"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command54_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command54.Click
		lblelement.text = "Ga"
		lblnum.text = "31"
		lblname.text = "Gallium"
		lblAtomic.text = "69.723"
		lblOxidation.text = "+3"
		' Gallium's melting point is written with two decimals and its kind is LIQUID. Both are
		' plain text, so no check ties one value to the other.
		lblMelting.text = "29.78"
		lblBoiling.text = "2403"
		lblDensity.text = "5.9"
		lblElectro.text = "1.6"
		lblrad.text = "1.25"
		lblkind.text = "LIQUID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command55_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command55.Click
		lblelement.text = "In"
		lblnum.text = "49"
		lblname.text = "Indium"
		lblAtomic.text = "114.82"
		lblOxidation.text = "+3"
		' Indium follows the same layout. Decimal places vary from record to record because each
		' value is a hand-written string.
		lblMelting.text = "156.6"
		lblBoiling.text = "2080"
		lblDensity.text = "7.31"
		lblElectro.text = "1.7"
		lblrad.text = "1.50"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command56_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command56.Click
		lblelement.text = "Tl"
		lblnum.text = "81"
		lblname.text = "Thallium"
		' The weight here is in parentheses even though the melting and boiling figures are not.
		' Each field is formatted on its own.
		lblAtomic.text = "(204.383)"
		' Oxidation states are separated by spaces here, by commas in other handlers. The text is
		' only displayed, so no code depends on either format.
		lblOxidation.text = "+1 +3"
		lblMelting.text = "304"
		lblBoiling.text = "1473"
		lblDensity.text = "11.85"
		lblElectro.text = "1.62"
		lblrad.text = "1.70"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
#End Region
#Region "IVA"
	Private Sub Command58_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command58.Click
		lblelement.text = "C"
		lblnum.text = "6"
		lblname.text = "Carbon"
		lblAtomic.text = "12.011"
		' If lblOxidation is a Windows Forms Label with UseMnemonic left on, the ampersand is not
		' printed. Instead the character after it is underlined as an access key, so this shows as
		' "+2,+4" with that plus sign underlined. A literal ampersand would need "&&".
		lblOxidation.text = "+2,&+4"
		lblMelting.text = "3550"
		lblBoiling.text = "4827"
		lblDensity.text = "3.52"
		lblElectro.text = "2.5"
		lblrad.text = "0.77"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command59_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command59.Click
		lblelement.text = "Si"
		lblnum.text = "14"
		lblname.text = "Silicon"
		lblAtomic.text = "28.0855"
		' The same ampersand handling applies here, so this displays as "2,+4" with the second
		' plus sign marked as the access key.
		lblOxidation.text = "2,&+4"
		lblMelting.text = "1410"
		lblBoiling.text = "2355"
		lblDensity.text = "2.24"
		lblElectro.text = "1.8"
		lblrad.text = "1.17"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command60_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command60.Click
		lblelement.text = "Ge"
		lblnum.text = "32"
		lblname.text = "Germanium"
		lblAtomic.text = "72.61"
		' This oxidation string has no ampersand, so it is displayed exactly as written.
		lblOxidation.text = "+2,4"
		lblMelting.text = "937.4"
		lblBoiling.text = "2830"
		lblDensity.text = "5.36"
		lblElectro.text = "1.8"
		lblrad.text = "1.22"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command61_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command61.Click
		lblelement.text = "Sn"
		lblnum.text = "50"
		lblname.text = "Tin"
		lblAtomic.text = "118.710"
		' Tin repeats germanium's oxidation text word for word. Each handler holds its own copy of
		' every string.
		lblOxidation.text = "+2,4"
		lblMelting.text = "232"
		lblBoiling.text = "2270"
		lblDensity.text = "7.29"
		lblElectro.text = "1.8"
		lblrad.text = "1.41"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command62_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command62.Click
		lblelement.text = "Pb"
		lblnum.text = "82"
		lblname.text = "Lead"
		lblAtomic.text = "207.2"
		' Lead's values follow the same pattern. Like every handler, it leaves the other form
		' controls untouched apart from the seven colors and Label1.
		lblOxidation.text = "+2,4"
		lblMelting.text = "327.5"
		lblBoiling.text = "1740"
		lblDensity.text = "11.4"
		lblElectro.text = "1.8"
		lblrad.text = "1.54"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
#End Region
#Region "VA"
	''' <summary>
	''' This region opens with nitrogen, and its oxidation text carries several ampersands.
	''' </summary>
	Private Sub Command64_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command64.Click
		lblelement.text = "N"
		lblnum.text = "7"
		lblname.text = "Nitrogen"
		lblAtomic.text = "14.00674"
		' Under mnemonic handling each single ampersand is consumed rather than shown. A form can
		' use only one access key per label, so most of these markers have no keyboard effect.
		lblOxidation.text = "&+1 &+2 &+3 +4 +5"
		' Negative temperatures are simply strings with a leading minus sign. Since they are never
		' converted, culture settings do not change how they appear.
		lblMelting.text = "-209.9"
		lblBoiling.text = "-195.8"
		lblDensity.text = "1.25"
		lblElectro.text = "3.0"
		lblrad.text = "0.74"
		' GAS is the third state word written to lblkind in this code.
		lblkind.text = "GAS"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command65_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command65.Click
		lblelement.text = "P"
		lblnum.text = "15"
		lblname.text = "Phosphorus"
		lblAtomic.text = "30.97362"
		' With mnemonics on, this shows as "+3,5" with the first plus sign underlined, like the
		' arsenic and antimony handlers below.
		lblOxidation.text = "&+3,5"
		lblMelting.text = "44.1"
		lblBoiling.text = "280"
		lblDensity.text = "1.83"
		lblElectro.text = "2.1"
		lblrad.text = "1.10"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command66_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command66.Click
		' Arsenic uses the same oxidation string as phosphorus. Editing one handler's text does
		' not affect the others.
		lblelement.text = "As"
		lblnum.text = "33"
		lblname.text = "Arsenic"
		lblAtomic.text = "74.92159"
		lblOxidation.text = "&+3,5"
		lblMelting.text = "817"
		lblBoiling.text = "613"
		lblDensity.text = "5.72"
		lblElectro.text = "2.0"
		lblrad.text = "1.21"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command67_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command67.Click
		' Antimony follows the same layout. Its oxidation text repeats the ampersand form used in
		' the two handlers above it.
		lblelement.text = "Sb"
		lblnum.text = "51"
		lblname.text = "Antimony"
		lblAtomic.text = "121.757"
		lblOxidation.text = "&+3,5"
		lblMelting.text = "630.7"
		lblBoiling.text = "1750"
		lblDensity.text = "6.62"
		lblElectro.text = "1.9"
		lblrad.text = "1.41"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
	Private Sub Command68_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command68.Click
		' Bismuth is the last handler in the class and follows the same three-step sequence.
		lblelement.text = "Bi"
		lblnum.text = "83"
		lblname.text = "Bismuth"
		lblAtomic.text = "208.9804"
		' Without the ampersand, this shows the same characters as the phosphorus, arsenic and
		' antimony text, just without an underlined character.
		lblOxidation.text = "+3,5"
		lblMelting.text = "271.3"
		lblBoiling.text = "1560"
		lblDensity.text = "9.78"
		lblElectro.text = "1.9"
		lblrad.text = "1.52"
		lblkind.text = "SOLID"

		Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
		Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

		' The counter counts clicks, not distinct elements. Starting from "0", clicking this
		' button twice leaves Label1 at "2", and clicking two different buttons once each gives
		' the same result.
		Label1.Text = CStr(CDbl(Label1.Text) + 1) 'Records the total number of information given
	End Sub
#End Region
End Class
