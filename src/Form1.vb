Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause wires this routine to Command1's Click event. It writes one element's
    ''' record into the eleven lbl detail labels, sets the same colour on seven caption labels, and
    ''' then adds one to the counter held in Label1. Every other handler in this class repeats the
    ''' same sequence with different literals, so any change to the layout or to the counter has to
    ''' be copied into each handler.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Every detail value is a string literal that is shown exactly as written. Nothing here
        ' parses, rounds or formats it, so whatever text a literal holds appears on screen
        ' unchanged.
        lblelement.Text = "H"
        lblnum.Text = "1"
        lblname.Text = "Hydrogen"
        lblAtomic.Text = "1.0079"
        ' Several oxidation states share one label as a single comma-separated string. The code
        ' never splits or checks this text.
        lblOxidation.Text = "+1,-1"
        ' The leading minus sign is part of the text, not a numeric sign, because this value is
        ' never converted to a number.
        lblMelting.Text = "-259.14"
        lblBoiling.Text = "-252.87"
        lblDensity.Text = "0.0899"
        lblElectro.Text = "2.1"
        lblrad.Text = "0.32"
        lblkind.Text = "GAS"
        ' ColorTranslator.FromOle turns the OLE colour integer into a Color. Each handler assigns
        ' the same value to the same seven captions, so after any click those captions look the
        ' same whichever element was chosen. Assigning it again on later clicks changes nothing
        ' once it is set.
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' With Option Strict Off, adding a String and an Integer with + is numeric addition in VB.
        ' The caption is converted to Double, 1 is added, and the sum is turned back into text, so
        ' "4" becomes 5 and shows as "5". If the caption is not numeric, the conversion throws
        ' InvalidCastException. That happens only after the detail labels above have already been
        ' updated, because this step runs last.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows the sodium record in the same sequence as Command1. All eleven lbl labels are
    ''' reassigned, so none of them keeps text from the element shown before. Clicking buttons in
    ''' any order therefore always leaves the display showing only the last button clicked.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        lblelement.Text = "Na"
        lblnum.Text = "11"
        lblname.Text = "Sodium"
        lblAtomic.Text = "22.9898"
        lblOxidation.Text = "+1"
        lblMelting.Text = "97.81"
        lblBoiling.Text = "882.9"
        lblDensity.Text = "0.97"
        lblElectro.Text = "0.9"
        lblrad.Text = "1.54"
        ' The state text is a free-form literal. Other handlers use "GAS", "SOLID", "LIQUID" and
        ' "ARTIFICIALLY PREPARED", and nothing checks it against a fixed set.
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The counter goes up on every click, including repeated clicks on the same button. It
        ' therefore counts clicks, not distinct elements viewed.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command4 through the Handles clause, this shows the potassium record. The fields
    ''' are written in the same order as in the other handlers, but each assignment is independent,
    ''' so reordering them would not change the result.
    ''' </summary>
    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        lblelement.Text = "K"
        lblnum.Text = "19"
        lblname.Text = "Potassium"
        lblAtomic.Text = "39.0983"
        lblOxidation.Text = "+1"
        lblMelting.Text = "63.65"
        ' A whole number is stored without a decimal part. Because the labels hold text, "774" and
        ' "774.0" would display differently, and the code keeps whatever form the literal has.
        lblBoiling.Text = "774"
        lblDensity.Text = "0.86"
        lblElectro.Text = "0.8"
        lblrad.Text = "2.03"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This uses the same string-to-number round trip as every handler: the caption is read as
        ' a Double, incremented, and written back as text.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command10, this displays calcium. The button name carries no link to the atomic
    ''' number, which comes only from the literal assigned to lblnum.
    ''' </summary>
    Private Sub Command10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
        lblelement.Text = "Ca"
        lblnum.Text = "20"
        lblname.Text = "Calcium"
        lblAtomic.Text = "40.078"
        lblOxidation.Text = "+2"
        lblMelting.Text = "839"
        lblBoiling.Text = "1484"
        lblDensity.Text = "1.55"
        ' "1.0" keeps its trailing zero only because it is a string. Storing a Double 1.0 and
        ' converting it would display "1".
        lblElectro.Text = "1.0"
        lblrad.Text = "1.74"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' If two handlers ran back to back, the counter would rise by two. Each click parses the
        ' current caption fresh, so no separate count is kept anywhere else.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command11, this shows strontium with the standard eleven-field overwrite, the
    ''' caption recolouring, and the counter increment.
    ''' </summary>
    Private Sub Command11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click
        lblelement.Text = "Sr"
        lblnum.Text = "38"
        lblname.Text = "Strontium"
        lblAtomic.Text = "87.62"
        lblOxidation.Text = "+2"
        lblMelting.Text = "769"
        lblBoiling.Text = "1384"
        ' The density literal has one decimal place while others have two or three. Display
        ' precision follows each literal and is not uniform.
        lblDensity.Text = "2.6"
        lblElectro.Text = "1.0"
        lblrad.Text = "1.91"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The counter update comes after all the text and colour assignments, matching every other
        ' handler.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command27, this shows rhenium. Nothing ties it to the other handlers except that
    ''' they write to the same labels.
    ''' </summary>
    Private Sub Command27_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command27.Click
        lblelement.Text = "Re"
        lblnum.Text = "75"
        lblname.Text = "Rhenium"
        lblAtomic.Text = "186.207"
        ' Only the first oxidation entry carries a plus sign. The label shows the string exactly
        ' as written, because the code does no normalisation.
        lblOxidation.Text = "+4,6,7"
        lblMelting.Text = "3180"
        lblBoiling.Text = "5627"
        lblDensity.Text = "21.02"
        lblElectro.Text = "1.9"
        lblrad.Text = "1.28"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The increment depends on Label1 already holding numeric text when this runs. Nothing in
        ' this handler sets that initial value.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command28, this shows rutherfordium. Six of the property labels receive "-" instead
    ''' of a value, so this handler still overwrites every lbl field and no figure from an earlier
    ''' element can remain visible.
    ''' </summary>
    Private Sub Command28_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command28.Click
        lblelement.Text = "Rf"
        lblnum.Text = "104"
        lblname.Text = "Rutherfordium"
        ' The parentheses are part of the literal and are displayed as written. The value is never
        ' treated as a number.
        lblAtomic.Text = "(261)"
        ' "-" is the placeholder text these handlers use wherever a property value is not given.
        ' It is an ordinary string to the labels.
        lblOxidation.Text = "-"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        ' This state text is longer than the others, and the label shows it unchanged whatever
        ' width the label has.
        lblkind.Text = "ARTIFICIALLY PREPARED"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The counter still advances for elements shown with placeholders, because the increment
        ' does not depend on the field values.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command29, this shows dubnium with the same placeholder pattern as the
    ''' rutherfordium handler: number, name, symbol, parenthesised mass and state, with "-"
    ''' everywhere else.
    ''' </summary>
    Private Sub Command29_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command29.Click
        lblelement.Text = "Db"
        lblnum.Text = "105"
        lblname.Text = "Dubnium"
        ' The bohrium handler uses this same "(262)" text. Each handler holds its own copy of the
        ' literal, so changing one does not change the other.
        lblAtomic.Text = "(262)"
        lblOxidation.Text = "-"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "ARTIFICIALLY PREPARED"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This uses the same counter step as above and throws the same InvalidCastException if
        ' Label1 holds non-numeric text.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command30, this shows seaborgium using the placeholder pattern shared by all
    ''' handlers whose state is "ARTIFICIALLY PREPARED".
    ''' </summary>
    Private Sub Command30_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command30.Click
        lblelement.Text = "Sg"
        lblnum.Text = "106"
        lblname.Text = "Seaborgium"
        lblAtomic.Text = "(263)"
        lblOxidation.Text = "-"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "ARTIFICIALLY PREPARED"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The increment runs last so that the element's data is already on screen even if the
        ' counter conversion fails.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command31, this shows bohrium. Its mass literal duplicates the one in the dubnium
    ''' handler, and the handlers never compare or deduplicate their values.
    ''' </summary>
    Private Sub Command31_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command31.Click
        lblelement.Text = "Bh"
        lblnum.Text = "107"
        lblname.Text = "Bohrium"
        lblAtomic.Text = "(262)"
        lblOxidation.Text = "-"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "ARTIFICIALLY PREPARED"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The counter step is identical to every other handler.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command32, this shows iron. This is one of the handlers where every property label
    ''' gets a real value, so no "-" placeholders appear.
    ''' </summary>
    Private Sub Command32_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command32.Click
        lblelement.Text = "Fe"
        lblnum.Text = "26"
        lblname.Text = "Iron"
        lblAtomic.Text = "55.847"
        ' The plus sign applies to the whole list as written. The string is shown without being
        ' split into separate states.
        lblOxidation.Text = "+2,3"
        lblMelting.Text = "1535"
        lblBoiling.Text = "2750"
        lblDensity.Text = "7.874"
        lblElectro.Text = "1.8"
        lblrad.Text = "1.17"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This adds one more click to the shared counter in Label1.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command33, this shows cobalt. The sequence is the same as in every handler: eleven
    ''' text writes, seven colour writes, then the counter.
    ''' </summary>
    Private Sub Command33_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command33.Click
        lblelement.Text = "Co"
        lblnum.Text = "27"
        lblname.Text = "Cobalt"
        lblAtomic.Text = "58.9332"
        lblOxidation.Text = "+2,3"
        lblMelting.Text = "1495"
        lblBoiling.Text = "2870"
        ' Compare the nickel handler, which writes "8.90" for its density. Trailing zeros differ
        ' between handlers because each literal is displayed as typed.
        lblDensity.Text = "8.9"
        lblElectro.Text = "1.8"
        lblrad.Text = "1.16"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This adds one click to Label1 through the numeric conversion described in the Command1
        ' handler.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command34, this shows nickel and replaces whatever element was displayed before.
    ''' </summary>
    Private Sub Command34_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command34.Click
        lblelement.Text = "Ni"
        lblnum.Text = "28"
        lblname.Text = "Nickel"
        lblAtomic.Text = "58.69"
        lblOxidation.Text = "+2,3"
        lblMelting.Text = "1453"
        lblBoiling.Text = "2732"
        ' "8.90" keeps its trailing zero because it is text. A numeric conversion of the same
        ' value would drop it.
        lblDensity.Text = "8.90"
        lblElectro.Text = "1.8"
        lblrad.Text = "1.15"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The counter increments after the display update.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command35, this shows copper in the standard layout.
    ''' </summary>
    Private Sub Command35_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command35.Click
        lblelement.Text = "Cu"
        lblnum.Text = "29"
        lblname.Text = "Copper"
        lblAtomic.Text = "63.546"
        lblOxidation.Text = "+1,2"
        ' The decimal in the melting value is kept exactly as written. No rounding takes place
        ' anywhere in these handlers.
        lblMelting.Text = "1083.4"
        lblBoiling.Text = "2567"
        lblDensity.Text = "8.96"
        lblElectro.Text = "1.9"
        lblrad.Text = "1.17"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This is the same click-counter step found in every handler.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command36, this shows zinc. Zinc has only one oxidation entry, so lblOxidation
    ''' holds no comma.
    ''' </summary>
    Private Sub Command36_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command36.Click
        lblelement.Text = "Zn"
        lblnum.Text = "30"
        lblname.Text = "Zinc"
        lblAtomic.Text = "65.39"
        lblOxidation.Text = "+2"
        lblMelting.Text = "419.58"
        lblBoiling.Text = "907"
        lblDensity.Text = "7.13"
        lblElectro.Text = "1.6"
        lblrad.Text = "1.25"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This counts the click whether or not zinc was already on display.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command37, this shows ruthenium. Its density text matches the rhodium handler's,
    ''' and each handler keeps its own separate literal.
    ''' </summary>
    Private Sub Command37_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command37.Click
        lblelement.Text = "Ru"
        lblnum.Text = "44"
        lblname.Text = "Ruthenium"
        lblAtomic.Text = "101.07"
        lblOxidation.Text = "+3"
        lblMelting.Text = "2310"
        lblBoiling.Text = "3900"
        lblDensity.Text = "12.4"
        lblElectro.Text = "2.2"
        lblrad.Text = "1.24"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This adds one to Label1. Repeated clicks keep adding without any upper limit check in
        ' this code.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command38, this shows rhodium using the same field order as every other handler.
    ''' </summary>
    Private Sub Command38_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command38.Click
        lblelement.Text = "Rh"
        lblnum.Text = "45"
        lblname.Text = "Rhodium"
        lblAtomic.Text = "102.9055"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1966"
        lblBoiling.Text = "3727"
        lblDensity.Text = "12.4"
        lblElectro.Text = "2.2"
        lblrad.Text = "1.25"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This is the click-counter step, with the same parse, increment and write-back as above.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command39, this shows palladium.
    ''' </summary>
    Private Sub Command39_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command39.Click
        lblelement.Text = "Pd"
        lblnum.Text = "46"
        lblname.Text = "Palladium"
        lblAtomic.Text = "106.42"
        lblOxidation.Text = "+2,4"
        lblMelting.Text = "1552"
        lblBoiling.Text = "3140"
        ' "12.0" keeps its zero decimal only because the label stores text.
        lblDensity.Text = "12.0"
        lblElectro.Text = "2.2"
        lblrad.Text = "1.28"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This increments the shared counter.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command40, this shows silver in the standard eleven-field layout.
    ''' </summary>
    Private Sub Command40_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command40.Click
        lblelement.Text = "Ag"
        lblnum.Text = "47"
        lblname.Text = "Silver"
        lblAtomic.Text = "107.8682"
        lblOxidation.Text = "+1"
        lblMelting.Text = "961.93"
        lblBoiling.Text = "2212"
        lblDensity.Text = "10.5"
        lblElectro.Text = "1.9"
        lblrad.Text = "1.34"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This adds one click to Label1.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command41, this shows cadmium.
    ''' </summary>
    Private Sub Command41_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command41.Click
        lblelement.Text = "Cd"
        lblnum.Text = "48"
        lblname.Text = "Cadmium"
        lblAtomic.Text = "112.411"
        lblOxidation.Text = "+2"
        lblMelting.Text = "320.9"
        lblBoiling.Text = "765"
        lblDensity.Text = "8.65"
        lblElectro.Text = "1.7"
        lblrad.Text = "1.41"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This is the counter step, run after all label updates.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command42, this shows osmium. The order of the assignments does not matter for the
    ''' final display, because each assignment targets a different label.
    ''' </summary>
    Private Sub Command42_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command42.Click
        lblelement.Text = "Os"
        lblnum.Text = "76"
        lblname.Text = "Osmium"
        lblAtomic.Text = "190.2"
        lblOxidation.Text = "+3,4"
        lblMelting.Text = "3045"
        lblBoiling.Text = "5027"
        lblDensity.Text = "22.6"
        lblElectro.Text = "2.2"
        lblrad.Text = "1.26"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This increments the click counter in Label1.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command43, this shows iridium with the same colour and counter steps as the other
    ''' handlers.
    ''' </summary>
    Private Sub Command43_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command43.Click
        lblelement.Text = "Ir"
        lblnum.Text = "77"
        lblname.Text = "Iridium"
        lblAtomic.Text = "192.22"
        lblOxidation.Text = "+3,4"
        lblMelting.Text = "2410"
        lblBoiling.Text = "4130"
        lblDensity.Text = "22.4"
        lblElectro.Text = "2.2"
        lblrad.Text = "1.26"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This adds one click to the shared counter.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command44, this shows platinum.
    ''' </summary>
    Private Sub Command44_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command44.Click
        lblelement.Text = "Pt"
        lblnum.Text = "78"
        lblname.Text = "Platinum"
        lblAtomic.Text = "195.08"
        lblOxidation.Text = "+2,4"
        lblMelting.Text = "1772"
        lblBoiling.Text = "3827"
        lblDensity.Text = "21.45"
        lblElectro.Text = "2.2"
        lblrad.Text = "1.29"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This increments Label1 through the implicit string-to-Double conversion.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command45, this shows gold in the standard layout.
    ''' </summary>
    Private Sub Command45_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command45.Click
        lblelement.Text = "Au"
        lblnum.Text = "79"
        lblname.Text = "Gold"
        lblAtomic.Text = "196.9665"
        lblOxidation.Text = "+1,3"
        lblMelting.Text = "1064.43"
        lblBoiling.Text = "2808"
        lblDensity.Text = "19.3"
        lblElectro.Text = "2.4"
        lblrad.Text = "1.34"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This is the click-counter step.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command46, this shows mercury. It is the only handler in this class that writes
    ''' "LIQUID" to lblkind.
    ''' </summary>
    Private Sub Command46_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command46.Click
        lblelement.Text = "Hg"
        lblnum.Text = "80"
        lblname.Text = "Mercury"
        lblAtomic.Text = "200.59"
        lblOxidation.Text = "+1,2"
        ' The negative sign is plain text. Because nothing sorts or compares these values
        ' numerically, "-38.87" behaves like any other string here.
        lblMelting.Text = "-38.87"
        lblBoiling.Text = "356.58"
        lblDensity.Text = "13.55"
        lblElectro.Text = "1.9"
        lblrad.Text = "1.44"
        lblkind.Text = "LIQUID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This increments the counter in Label1.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command47, this shows hassium with "-" placeholders in all six physical-property
    ''' labels.
    ''' </summary>
    Private Sub Command47_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command47.Click
        lblelement.Text = "Hs"
        lblnum.Text = "108"
        lblname.Text = "Hassium"
        lblAtomic.Text = "(265)"
        lblOxidation.Text = "-"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "ARTIFICIALLY PREPARED"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' Clicks on elements shown with placeholders are counted the same way as any other click.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command48, this shows meitnerium. It follows the same placeholder pattern as the
    ''' rutherfordium handler.
    ''' </summary>
    Private Sub Command48_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command48.Click
        lblelement.Text = "Mt"
        lblnum.Text = "109"
        lblname.Text = "Meitnerium"
        lblAtomic.Text = "(266)"
        lblOxidation.Text = "-"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "ARTIFICIALLY PREPARED"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This adds one click to Label1.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command100, this shows erbium. The number in the control's name does not match the
    ''' atomic number written to lblnum.
    ''' </summary>
    Private Sub Command100_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command100.Click
        lblelement.Text = "Er"
        lblnum.Text = "68"
        lblname.Text = "Erbium"
        lblAtomic.Text = "167.26"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1522"
        lblBoiling.Text = "2510"
        lblDensity.Text = "9.07"
        lblElectro.Text = "1.2"
        lblrad.Text = "1.57"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This increments the shared counter.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command101, this shows thulium.
    ''' </summary>
    Private Sub Command101_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command101.Click
        lblelement.Text = "Tm"
        lblnum.Text = "69"
        lblname.Text = "Thulium"
        lblAtomic.Text = "168.9342"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1545"
        lblBoiling.Text = "1727"
        lblDensity.Text = "9.32"
        lblElectro.Text = "1.2"
        lblrad.Text = "1.56"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This is the counter step, identical in every handler.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command102, this shows ytterbium.
    ''' </summary>
    Private Sub Command102_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command102.Click
        lblelement.Text = "Yb"
        lblnum.Text = "70"
        lblname.Text = "Ytterbium"
        lblAtomic.Text = "173.04"
        lblOxidation.Text = "+2,3"
        lblMelting.Text = "824"
        lblBoiling.Text = "1193"
        lblDensity.Text = "6.97"
        lblElectro.Text = "1.1"
        ' "1.70" keeps its trailing zero as text, unlike values that would pass through a numeric
        ' conversion.
        lblrad.Text = "1.70"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This increments Label1.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command103, this shows lutetium in the standard layout.
    ''' </summary>
    Private Sub Command103_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command103.Click
        lblelement.Text = "Lu"
        lblnum.Text = "71"
        lblname.Text = "Lutetium"
        lblAtomic.Text = "174.967"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1656"
        lblBoiling.Text = "3315"
        lblDensity.Text = "9.84"
        lblElectro.Text = "1.2"
        lblrad.Text = "1.56"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This adds one to the click counter.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command105, this shows thorium. Every property label gets a value here.
    ''' </summary>
    Private Sub Command105_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command105.Click
        lblelement.Text = "Th"
        lblnum.Text = "90"
        lblname.Text = "Thorium"
        lblAtomic.Text = "232.0381"
        lblOxidation.Text = "+4"
        lblMelting.Text = "1750"
        lblBoiling.Text = "4790"
        lblDensity.Text = "11.7"
        lblElectro.Text = "1.3"
        lblrad.Text = "1.65"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This increments the counter after the element's data has been written.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command106, this shows protactinium. Unlike the fully placeholder handlers, it
    ''' mixes real values with "-" in lblBoiling and lblrad, so placeholders can appear in any
    ''' single field.
    ''' </summary>
    Private Sub Command106_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command106.Click
        lblelement.Text = "Pa"
        lblnum.Text = "91"
        lblname.Text = "Protactinium"
        lblAtomic.Text = "231.0359"
        lblOxidation.Text = "+4,5"
        lblMelting.Text = "1568"
        lblBoiling.Text = "-"
        lblDensity.Text = "15.4"
        lblElectro.Text = "1.5"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This adds one click to Label1.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command107, this shows uranium.
    ''' </summary>
    Private Sub Command107_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command107.Click
        lblelement.Text = "U"
        lblnum.Text = "92"
        lblname.Text = "Uranium"
        lblAtomic.Text = "238.0289"
        ' Four oxidation states are written as one comma-separated string with a single leading
        ' plus sign.
        lblOxidation.Text = "+3,4,5,6"
        lblMelting.Text = "1132.3"
        lblBoiling.Text = "3818"
        lblDensity.Text = "18.95"
        lblElectro.Text = "1.7"
        lblrad.Text = "1.42"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This increments the shared counter.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command108, this shows neptunium. Its mass is written in parentheses and its radius
    ''' is "-", while the other fields hold values.
    ''' </summary>
    Private Sub Command108_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command108.Click
        lblelement.Text = "Np"
        lblnum.Text = "93"
        lblname.Text = "Neptunium"
        lblAtomic.Text = "(237)"
        lblOxidation.Text = "+3,4,5,6"
        lblMelting.Text = "640"
        lblBoiling.Text = "3902"
        lblDensity.Text = "20.2"
        lblElectro.Text = "1.3"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This is the counter step.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command109, this shows plutonium. It follows the same mixed pattern as neptunium: a
    ''' parenthesised mass and a "-" radius.
    ''' </summary>
    Private Sub Command109_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command109.Click
        lblelement.Text = "Pu"
        lblnum.Text = "94"
        lblname.Text = "Plutonium"
        lblAtomic.Text = "(244)"
        lblOxidation.Text = "+3,4,5,6"
        lblMelting.Text = "641"
        lblBoiling.Text = "3232"
        lblDensity.Text = "19.84"
        lblElectro.Text = "1.3"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This increments Label1.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Wired to Command110, this shows americium. It is the last handler in the class and repeats
    ''' the same text, colour and counter sequence.
    ''' </summary>
    Private Sub Command110_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command110.Click
        lblelement.Text = "Am"
        lblnum.Text = "95"
        lblname.Text = "Americium"
        lblAtomic.Text = "(243)"
        lblOxidation.Text = "+3,4,5,6"
        lblMelting.Text = "994"
        lblBoiling.Text = "2607"
        lblDensity.Text = "13.67"
        lblElectro.Text = "1.3"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' This final counter step has the same behaviour as in every handler: Label1's text is
        ' read as a number, one is added, and the result is written back, throwing if the caption
        ' is not numeric.
        Label1.Text = Label1.Text + 1
    End Sub
End Class
