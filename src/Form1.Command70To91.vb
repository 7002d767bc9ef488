' Shows one chemical element's stored properties on the form in response to a button click. Every
' handler writes fixed text literals into the same eleven lbl labels. It then sets Label2–Label6,
' Label8 and Label30 to white and adds one to the number held in Label1. The handlers share no
' code and no fields; their only shared state is those form controls. So whichever button was
' clicked last decides what is shown, while Label1 keeps a running count across clicks. No call
' order is required, but Label1 must already hold numeric text before any handler runs, or the
' final step fails.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
#End Region 
    ''' <summary>
    ''' Shows oxygen's data. Like every handler in this class, it overwrites all eleven lbl labels,
    ''' so no value from a previously shown element is left behind, and two clicks on the same
    ''' button give the same display.
    ''' </summary>
    Private Sub Command70_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command70.Click
        ' All property values are string literals, not numbers. Nothing in this class parses them,
        ' so formats such as "15.9994" or "-218.4" are only displayed, and editing one cannot
        ' break any arithmetic.
        lblelement.Text = "O"
        lblnum.Text = "8"
        lblname.Text = "Oxygen"
        lblAtomic.Text = "15.9994"
        lblOxidation.Text = "-2"
        lblMelting.Text = "-218.4"
        lblBoiling.Text = "-182.9"
        lblDensity.Text = "1.429"
        lblElectro.Text = "3.5"
        lblrad.Text = "0.74"
        lblkind.Text = "GAS"
        ' ColorTranslator.FromOle reads &HFFFFFF as an OLE colour whose blue, green and red bytes
        ' are all 255, which is white. The same seven labels get this colour in every handler, so
        ' the result is the same whichever element was shown before.
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The + between a String and an Integer makes VB convert the label text to a number and
        ' add. For example, "7" + 1 gives 8, which is written back as "8". If Label1 holds text
        ' that cannot be read as a number, this line throws InvalidCastException. Because it is
        ' the last step, the element data above is already on screen when that happens.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows sulfur's data, following the same eleven-label, recolour, count sequence as the oxygen
    ''' handler above it.
    ''' </summary>
    Private Sub Command71_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command71.Click
        lblelement.Text = "S"
        lblnum.Text = "16"
        lblname.Text = "Sulfur"
        lblAtomic.Text = "32.055"
        ' Several oxidation states are kept in one comma-separated string such as "-2,+4,6".
        ' Nothing splits or validates it, so the sign and spacing appear exactly as typed.
        lblOxidation.Text = "-2,+4,6"
        lblMelting.Text = "112.8"
        lblBoiling.Text = "444.6"
        lblDensity.Text = "2.07"
        lblElectro.Text = "2.5"
        lblrad.Text = "1.04"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows selenium's data. Its oxidation text matches the sulfur and tellurium handlers, but the
    ''' three are separate literals, so changing one leaves the others as they are.
    ''' </summary>
    Private Sub Command72_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command72.Click
        lblelement.Text = "Se"
        lblnum.Text = "34"
        lblname.Text = "Selenium"
        lblAtomic.Text = "78.96"
        lblOxidation.Text = "-2,+4,6"
        lblMelting.Text = "217"
        lblBoiling.Text = "685"
        lblDensity.Text = "4.82"
        lblElectro.Text = "2.4"
        lblrad.Text = "1.17"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' Same counter step as the other handlers. Each click on any element button raises Label1
        ' by one, so clicking selenium twice in a row counts twice.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows tellurium's data, using the same sequence of eleven label writes as the neighbouring
    ''' handlers.
    ''' </summary>
    Private Sub Command73_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command73.Click
        lblelement.Text = "Te"
        lblnum.Text = "52"
        lblname.Text = "Tellurium"
        ' "127.60" keeps its trailing zero only because it is text. Storing the value in a numeric
        ' type and formatting it back would drop the zero.
        lblAtomic.Text = "127.60"
        lblOxidation.Text = "-2,+4,6"
        lblMelting.Text = "449.5"
        lblBoiling.Text = "989.8"
        lblDensity.Text = "6.24"
        lblElectro.Text = "2.1"
        lblrad.Text = "1.37"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows polonium's data, using the same label writes as the neighbouring handlers.
    ''' </summary>
    Private Sub Command74_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command74.Click
        lblelement.Text = "Po"
        lblnum.Text = "84"
        lblname.Text = "Polonium"
        ' The atomic weight is written in parentheses as plain text, like "(209)". It is displayed
        ' as is, and unlike the plain decimals it could not be converted to a number without first
        ' stripping the brackets.
        lblAtomic.Text = "(209)"
        lblOxidation.Text = "+2,4"
        lblMelting.Text = "254"
        lblBoiling.Text = "962"
        lblDensity.Text = "9.4"
        lblElectro.Text = "2.0"
        lblrad.Text = "1.53"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows the data for the element with lblnum 116. Apart from symbol, number, name and weight,
    ''' every property label is set to "-".
    ''' </summary>
    Private Sub Command75_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command75.Click
        lblelement.Text = "Uuh"
        lblnum.Text = "116"
        lblname.Text = "Ununhexium"
        lblAtomic.Text = "(292)"
        ' Writing "-" rather than skipping these labels matters. Without it, the values of the
        ' previously shown element would stay visible next to this element's name.
        lblOxidation.Text = "-"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        ' lblkind receives one of four fixed strings in this class: "GAS", "SOLID", "LIQUID" or
        ' "ARTIFICIALLY PREPARED". Any code that compares lblkind.Text has to match these exactly,
        ' including case.
        lblkind.Text = "ARTIFICIALLY PREPARED"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows fluorine's data. Its melting and boiling values carry two decimals while most handlers
    ''' use one. The texts are shown as typed and never normalised to a common precision.
    ''' </summary>
    Private Sub Command76_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command76.Click
        lblelement.Text = "F"
        lblnum.Text = "9"
        lblname.Text = "Fluorine"
        lblAtomic.Text = "18.9984"
        lblOxidation.Text = "-1"
        lblMelting.Text = "-219.62"
        lblBoiling.Text = "-189.14"
        lblDensity.Text = "1.695"
        lblElectro.Text = "4.0"
        lblrad.Text = "0.72"
        lblkind.Text = "GAS"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows chlorine's data, setting lblkind to "GAS" as the oxygen and fluorine handlers do.
    ''' </summary>
    Private Sub Command77_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command77.Click
        lblelement.Text = "Cl"
        lblnum.Text = "17"
        lblname.Text = "Chlorine"
        lblAtomic.Text = "35.4527"
        lblOxidation.Text = "&+1,+5,7"
        lblMelting.Text = "-100.9"
        lblBoiling.Text = "-34.6"
        lblDensity.Text = "3.214"
        lblElectro.Text = "3.0"
        lblrad.Text = "0.99"
        lblkind.Text = "GAS"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows bromine's data. It is the only handler in this class that sets lblkind to "LIQUID",
    ''' matching its melting text "-7.2" below zero and boiling text "58.8" above it.
    ''' </summary>
    Private Sub Command78_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command78.Click
        lblelement.Text = "Br"
        lblnum.Text = "35"
        lblname.Text = "Bromine"
        lblAtomic.Text = "79.904"
        lblOxidation.Text = "&+1,+5"
        lblMelting.Text = "-7.2"
        lblBoiling.Text = "58.8"
        lblDensity.Text = "3.12"
        lblElectro.Text = "2.8"
        lblrad.Text = "1.14"
        lblkind.Text = "LIQUID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows iodine's data, following the same write order as the other handlers.
    ''' </summary>
    Private Sub Command79_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command79.Click
        lblelement.Text = "I"
        lblnum.Text = "53"
        lblname.Text = "Iodine"
        lblAtomic.Text = "126.9045"
        lblOxidation.Text = "&+1,5,7"
        lblMelting.Text = "113.50"
        lblBoiling.Text = "184.35"
        lblDensity.Text = "4.94"
        lblElectro.Text = "2.5"
        lblrad.Text = "1.33"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows beryllium's data. The method name does not follow the 70–91 numbering of its
    ''' neighbours because the Handles clause, not the name, ties it to Command8.Click. Renaming the
    ''' Sub keeps the wiring, but renaming the control requires changing Handles too.
    ''' </summary>
    Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
        lblelement.Text = "Be"
        lblnum.Text = "4"
        lblname.Text = "Beryllium"
        lblAtomic.Text = "9.01218"
        lblOxidation.Text = "+2"
        lblMelting.Text = "1278"
        lblBoiling.Text = "2970"
        lblDensity.Text = "1.85"
        lblElectro.Text = "1.5"
        lblrad.Text = "0.89"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows astatine's data. Only lblDensity is "-" here, so a single dash can also mark one
    ''' missing property among otherwise filled values.
    ''' </summary>
    Private Sub Command80_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command80.Click
        lblelement.Text = "At"
        lblnum.Text = "85"
        lblname.Text = "Astatine"
        lblAtomic.Text = "(210)"
        lblOxidation.Text = "&+1,3,5,7"
        lblMelting.Text = "302"
        lblBoiling.Text = "337"
        lblDensity.Text = "-"
        lblElectro.Text = "2.2"
        lblrad.Text = "1.45"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows the data for the element with lblnum 117. All properties from lblOxidation through
    ''' lblrad are "-", and lblkind is "ARTIFICIALLY PREPARED", as in the handlers for 116 and 118.
    ''' </summary>
    Private Sub Command81_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command81.Click
        lblelement.Text = "Uus"
        lblnum.Text = "117"
        lblname.Text = "Ununseptium"
        lblAtomic.Text = "(291)"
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
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows helium's data. lblOxidation is "0" while lblElectro and lblrad are "-". The same split
    ''' appears in the neon, argon, krypton, xenon and radon handlers.
    ''' </summary>
    Private Sub Command82_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command82.Click
        lblelement.Text = "He"
        lblnum.Text = "2"
        lblname.Text = "Helium"
        lblAtomic.Text = "4.00260"
        lblOxidation.Text = "0"
        lblMelting.Text = "-272.2"
        lblBoiling.Text = "-268.9"
        lblDensity.Text = "0.124"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "GAS"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' Label1 is raised here just as for any other element. The count does not depend on which
        ' element was chosen or whether it differs from the last one shown.
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows neon's data, using the same pattern of "0" oxidation and "-" for lblElectro and lblrad
    ''' as the helium handler.
    ''' </summary>
    Private Sub Command83_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command83.Click
        lblelement.Text = "Ne"
        lblnum.Text = "10"
        lblname.Text = "Neon"
        lblAtomic.Text = "20.1797"
        lblOxidation.Text = "0"
        lblMelting.Text = "-248.7"
        lblBoiling.Text = "-245.0"
        lblDensity.Text = "1.204"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "GAS"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows argon's data. Its text values are independent literals, like every handler's, so they
    ''' can be edited here without touching any other element.
    ''' </summary>
    Private Sub Command84_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command84.Click
        lblelement.Text = "Ar"
        lblnum.Text = "18"
        lblname.Text = "Argon"
        lblAtomic.Text = "39.948"
        lblOxidation.Text = "0"
        lblMelting.Text = "-189.2"
        lblBoiling.Text = "-185.7"
        lblDensity.Text = "1.65"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "GAS"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows krypton's data. Its lblAtomic text "83.80" keeps a trailing zero because it is held as
    ''' text, as in the tellurium handler.
    ''' </summary>
    Private Sub Command85_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command85.Click
        lblelement.Text = "Kr"
        lblnum.Text = "36"
        lblname.Text = "Krypton"
        lblAtomic.Text = "83.80"
        lblOxidation.Text = "0"
        lblMelting.Text = "-156.6"
        lblBoiling.Text = "-152.3"
        lblDensity.Text = "3.4"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "GAS"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows xenon's data. Its negative temperature texts "-112" and "-107" have no decimal part,
    ''' and nothing pads them to match other handlers.
    ''' </summary>
    Private Sub Command86_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command86.Click
        lblelement.Text = "Xe"
        lblnum.Text = "54"
        lblname.Text = "Xenon"
        lblAtomic.Text = "131.29"
        lblOxidation.Text = "0"
        lblMelting.Text = "-112"
        lblBoiling.Text = "-107"
        lblDensity.Text = "3.05"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "GAS"
        ' Same white recolouring as the other handlers. It is repeated in full in each one rather
        ' than shared, so changing this colour means editing every handler.
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows radon's data. It combines a parenthesised atomic weight "(222)" with the "0" and "-"
    ''' pattern of the other handlers whose oxidation text is "0".
    ''' </summary>
    Private Sub Command87_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command87.Click
        lblelement.Text = "Rn"
        lblnum.Text = "86"
        lblname.Text = "Radon"
        lblAtomic.Text = "(222)"
        lblOxidation.Text = "0"
        lblMelting.Text = "-71"
        lblBoiling.Text = "-61.8"
        lblDensity.Text = "9.72"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "GAS"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows the data for the element with lblnum 118. It uses the same all-dash property values
    ''' and "ARTIFICIALLY PREPARED" kind as the handlers for 116 and 117.
    ''' </summary>
    Private Sub Command88_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command88.Click
        lblelement.Text = "Uuo"
        lblnum.Text = "118"
        lblname.Text = "Ununoctium"
        lblAtomic.Text = "(293)"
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
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows lanthanum's data, writing the eleven lbl labels in the same order as every other
    ''' handler.
    ''' </summary>
    Private Sub Command89_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command89.Click
        lblelement.Text = "La"
        lblnum.Text = "57"
        lblname.Text = "Lanthanum"
        lblAtomic.Text = "138.9055"
        lblOxidation.Text = "+3"
        lblMelting.Text = "920"
        lblBoiling.Text = "3454"
        lblDensity.Text = "6.16"
        lblElectro.Text = "1.1"
        lblrad.Text = "1.69"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows magnesium's data. Like the Command8 handler, it is bound through its Handles clause to
    ''' Command9.Click, so its place in this class says nothing about the button's position.
    ''' </summary>
    Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
        lblelement.Text = "Mg"
        lblnum.Text = "12"
        lblname.Text = "Magnesium"
        lblAtomic.Text = "24.3050"
        lblOxidation.Text = "+2"
        lblMelting.Text = "649"
        lblBoiling.Text = "1090"
        lblDensity.Text = "1.74"
        lblElectro.Text = "1.2"
        lblrad.Text = "1.36"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows cerium's data. Its oxidation text "+3,4" is a single string, shown unchanged.
    ''' </summary>
    Private Sub Command90_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command90.Click
        lblelement.Text = "Ce"
        lblnum.Text = "58"
        lblname.Text = "Cerium"
        lblAtomic.Text = "140.115"
        lblOxidation.Text = "+3,4"
        lblMelting.Text = "798"
        lblBoiling.Text = "3257"
        lblDensity.Text = "6.77"
        lblElectro.Text = "1.1"
        lblrad.Text = "1.65"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1
    End Sub
    ''' <summary>
    ''' Shows praseodymium's data. Its lblDensity, lblElectro and lblrad texts are the same literals
    ''' used by the cerium handler, but each handler holds its own copy.
    ''' </summary>
    Private Sub Command91_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command91.Click
        lblelement.Text = "Pr"
        lblnum.Text = "59"
        lblname.Text = "Praseodymium"
        lblAtomic.Text = "140.9077"
        lblOxidation.Text = "+3"
        lblMelting.Text = "931"
        lblBoiling.Text = "3212"
        lblDensity.Text = "6.77"
        lblElectro.Text = "1.1"
        lblrad.Text = "1.65"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' Last step of this handler, as in all the others. Label1 must hold numeric text, and the
        ' incremented number replaces it as the new text.
        Label1.Text = Label1.Text + 1
    End Sub
End Class
