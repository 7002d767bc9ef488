' Shows one chemical element's details each time that element's button is clicked. Every handler
' here follows the same three steps in the same order. It overwrites the eleven lbl labels with
' literal strings, sets the foreground of Label2 through Label6, Label30 and Label8 to white, and
' then adds one to the running count kept as text in Label1. The handlers share no state except
' those controls, so they can fire in any order, and each leaves the display describing only its
' own element. Button numbers do not follow atomic numbers (Command2 shows lithium and Command12
' shows barium), because each method is bound to its button only by its Handles clause.
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Curium. The handler reads neither eventSender nor eventArgs, so it shows the same literals
    ''' however Click is raised, whether by mouse, keyboard or a PerformClick call.
    ''' </summary>
    Private Sub Command111_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command111.Click

        ' All eleven lbl labels are written on each click, so no value from the element shown
        ' before survives. Leaving one assignment out of any handler would pair the old element's
        ' value with the new one.
        lblelement.Text = "Cm"
        lblnum.Text = "96"
        lblname.Text = "Curium"
        ' The parentheses are part of the literal and appear on screen as typed. Any code that
        ' converts lblAtomic.Text to a number would have to remove them first, since "(247)" is
        ' not numeric text.
        lblAtomic.Text = "(247)"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1340"
        ' A hyphen marks a value this table does not hold. For curium, only lblMelting, at "1340",
        ' gets a figure among the five labels from lblMelting to lblrad.
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"

        ' FromOle treats &HFFFFFF as an OLE color, whose bytes run blue, green, red. With all
        ' three at FF the byte order makes no difference and the color is white.
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Set the forecolor for these values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' Option Strict must be off for String + Integer to compile here. Visual Basic then
        ' converts the text to Double and adds, so "4" + 1 gives 5, which is stored back as "5".
        ' Label1.Text must hold numeric text, or the conversion throws InvalidCastException.
        Label1.Text = Label1.Text + 1 'Show the number of elements viewed
    End Sub

    ''' <summary>
    ''' Berkelium. Apart from the literals, the body matches every other handler here, so a change
    ''' to the shared steps has to be repeated in each of them.
    ''' </summary>
    Private Sub Command112_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command112.Click

        lblelement.Text = "Bk"
        lblnum.Text = "97"
        lblname.Text = "Berkelium"
        lblAtomic.Text = "(247)"
        ' Two oxidation states are kept in one comma-joined string, "+3,4", not as separate
        ' values, and the label shows it exactly as written.
        lblOxidation.Text = "+3,4"
        ' Every label from lblMelting to lblrad gets the hyphen placeholder here, yet lblkind
        ' still receives "SOLID".
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Set the forecolor for these values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The count rises on every click, including repeat clicks of the same button, so it counts
        ' clicks rather than distinct elements: pressing this button three times from "0" leaves
        ' "3".
        Label1.Text = Label1.Text + 1 'Show the number of elements
    End Sub

    ''' <summary>
    ''' Californium, another handler whose labels from lblMelting to lblrad are all hyphens.
    ''' </summary>
    Private Sub Command113_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command113.Click

        lblelement.Text = "Cf"
        lblnum.Text = "98"
        lblname.Text = "Californium"
        ' As in each handler from Command111 to Command118, the mass is a whole number inside
        ' parentheses rather than a decimal figure.
        lblAtomic.Text = "(252)"
        lblOxidation.Text = "+3"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Set the forecolor for these values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The counter is updated last, so if the text conversion throws, this element's labels and
        ' colors are already set and only the count is left as it was.
        Label1.Text = Label1.Text + 1 'Show the number of elements viewed
    End Sub

    ''' <summary>
    ''' Einsteinium. It shares the mass text "(252)" with californium, so lblAtomic alone does not
    ''' tell the two apart, while lblnum and lblname do.
    ''' </summary>
    Private Sub Command114_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command114.Click

        lblelement.Text = "Es"
        lblnum.Text = "99"
        lblname.Text = "Einsteinium"
        lblAtomic.Text = "(252)"
        lblOxidation.Text = "+3"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"

        ' Setting a ForeColor to the color it already holds changes nothing visible, so repeating
        ' these seven lines on each click keeps the labels white whichever handler ran first.
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Set the forecolor for these values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'Show the number of elements viewed
    End Sub

    ''' <summary>
    ''' Fermium. lblnum receives "100", the first three-digit atomic number in the run from
    ''' Command111 to Command118.
    ''' </summary>
    Private Sub Command115_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command115.Click

        lblelement.Text = "Fm"
        lblnum.Text = "100"
        lblname.Text = "Fermium"
        lblAtomic.Text = "(257)"
        lblOxidation.Text = "+3"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Set the forecolor for these values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'Show the number of elements viewed
    End Sub

    ''' <summary>
    ''' Mendelevium. Its oxidation text "+2,3" lists states in ascending order, as does every
    ''' multi-state string in this file.
    ''' </summary>
    Private Sub Command116_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command116.Click

        lblelement.Text = "Md"
        lblnum.Text = "101"
        lblname.Text = "Mendelevium"
        lblAtomic.Text = "(258)"
        lblOxidation.Text = "+2,3"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Set the forecolor for these values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'Show the number of elements viewed
    End Sub

    ''' <summary>
    ''' Nobelium, with the same "+2,3" oxidation text as mendelevium and hyphens for every label
    ''' from lblMelting to lblrad.
    ''' </summary>
    Private Sub Command117_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command117.Click

        lblelement.Text = "No"
        lblnum.Text = "102"
        lblname.Text = "Nobelium"
        lblAtomic.Text = "(259)"
        lblOxidation.Text = "+2,3"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Set the forecolor for these values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'Show the number of elements viewed
    End Sub

    ''' <summary>
    ''' Lawrencium, atomic number 103, the highest shown by any handler in this file.
    ''' </summary>
    Private Sub Command118_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command118.Click

        lblelement.Text = "Lr"
        lblnum.Text = "103"
        lblname.Text = "Lawrencium"
        lblAtomic.Text = "(260)"
        lblOxidation.Text = "+3"
        lblMelting.Text = "-"
        lblBoiling.Text = "-"
        lblDensity.Text = "-"
        lblElectro.Text = "-"
        lblrad.Text = "-"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Set the forecolor for these values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'Show the number of elements viewed
    End Sub

    ''' <summary>
    ''' Barium, the first handler in this file in which every label from lblMelting to lblrad gets a
    ''' number.
    ''' </summary>
    Private Sub Command12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command12.Click

        lblelement.Text = "Ba"
        lblnum.Text = "56"
        lblname.Text = "Barium"
        lblAtomic.Text = "137.327"
        lblOxidation.Text = "+2"
        lblMelting.Text = "725"
        lblBoiling.Text = "1640"
        ' Values are strings, so "3.5" and "0.9" show exactly the digits typed and are never
        ' reformatted by the current culture's decimal separator.
        lblDensity.Text = "3.5"
        lblElectro.Text = "0.9"
        lblrad.Text = "1.98"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Set the forecolor for these values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' A whole-number Double turns back into text without a fractional part, so after the
        ' twelfth click the label reads "12" rather than "12.0".
        Label1.Text = Label1.Text + 1 'Show the number of elements viewed
    End Sub

    ''' <summary>
    ''' Radium. Its density "5" carries no decimal places, since each value is shown exactly as its
    ''' literal is written.
    ''' </summary>
    Private Sub Command13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click

        lblelement.Text = "Ra"
        lblnum.Text = "88"
        lblname.Text = "Radium"
        lblAtomic.Text = "226.0254"
        lblOxidation.Text = "+2"
        lblMelting.Text = "700"
        lblBoiling.Text = "1140"
        lblDensity.Text = "5"
        lblElectro.Text = "0.9"
        ' lblrad falls back to the hyphen here although the other physical labels hold numbers, so
        ' each label can lack a value independently of the rest.
        lblrad.Text = "-"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Set the value of the forecolor
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'Number of elements viewed
    End Sub

    ''' <summary>
    ''' Scandium, atomic number 21, the first of five handlers, Command14 to Command18, that show
    ''' the consecutive elements 21 to 25.
    ''' </summary>
    Private Sub Command14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command14.Click

        lblelement.Text = "Sc"
        lblnum.Text = "21"
        lblname.Text = "Scandium"
        lblAtomic.Text = "44.95591"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1539"
        lblBoiling.Text = "2832"
        lblDensity.Text = "2.98"
        lblElectro.Text = "1.3"
        lblrad.Text = "1.44"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Forecolor set for the value
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The current text is read before the new value is written, so two clicks raise "7" to
        ' "9", one step each.
        Label1.Text = Label1.Text + 1 'The number of elements viewed
    End Sub

    ''' <summary>
    ''' Titanium. Its oxidation text lists three states, "+2,3,4", in one string.
    ''' </summary>
    Private Sub Command15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command15.Click

        lblelement.Text = "Ti"
        lblnum.Text = "22"
        lblname.Text = "Titanium"
        lblAtomic.Text = "47.88"
        lblOxidation.Text = "+2,3,4"
        lblMelting.Text = "1660"
        lblBoiling.Text = "3287"
        lblDensity.Text = "4.51"
        lblElectro.Text = "1.5"
        lblrad.Text = "1.32"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Forecolor Values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'The number of elements viewed
    End Sub

    ''' <summary>
    ''' Vanadium, atomic number 23, with four oxidation states packed into "+2,3,4,5".
    ''' </summary>
    Private Sub Command16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command16.Click

        lblelement.Text = "V"
        lblnum.Text = "23"
        lblname.Text = "Vanadium"
        lblAtomic.Text = "50.9415"
        lblOxidation.Text = "+2,3,4,5"
        lblMelting.Text = "1890"
        lblBoiling.Text = "3380"
        ' The trailing zero in "6.10" survives because the value is a string. A Double 6.10 turned
        ' into text would display as 6.1.
        lblDensity.Text = "6.10"
        lblElectro.Text = "1.6"
        lblrad.Text = "1.22"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Forecolor
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'Number of elements viewed
    End Sub

    ''' <summary>
    ''' Chromium. The oxidation text "+2,3,6" names each state separately rather than giving a
    ''' range.
    ''' </summary>
    Private Sub Command17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command17.Click

        lblelement.Text = "Cr"
        lblnum.Text = "24"
        lblname.Text = "Chromium"
        lblAtomic.Text = "51.996"
        lblOxidation.Text = "+2,3,6"
        lblMelting.Text = "1857"
        lblBoiling.Text = "2672"
        lblDensity.Text = "7.14"
        lblElectro.Text = "1.6"
        lblrad.Text = "1.17"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'forecolor has been set
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'Showing elements that have been viewed and clicked
    End Sub

    ''' <summary>
    ''' Manganese. Its melting and boiling texts, "1244" and "1962", are bare integers with no unit
    ''' inside the string.
    ''' </summary>
    Private Sub Command18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command18.Click

        lblelement.Text = "Mn"
        lblnum.Text = "25"
        lblname.Text = "Manganese"
        lblAtomic.Text = "54.9380"
        lblOxidation.Text = "+2,3,4,7"
        lblMelting.Text = "1244"
        lblBoiling.Text = "1962"
        lblDensity.Text = "7.3"
        lblElectro.Text = "1.5"
        lblrad.Text = "1.17"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'forecolor values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'The number of elements viewed
    End Sub

    ''' <summary>
    ''' Yttrium, atomic number 39, shown by Command19, while Command20 shows the next element,
    ''' zirconium.
    ''' </summary>
    Private Sub Command19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command19.Click

        lblelement.Text = "Y"
        lblnum.Text = "39"
        lblname.Text = "Yttrium"
        lblAtomic.Text = "88.90585"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1523"
        lblBoiling.Text = "3337"
        lblDensity.Text = "4.457"
        lblElectro.Text = "1.3"
        lblrad.Text = "1.62"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Forecolor values
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'The number of elements viewed
    End Sub

    ''' <summary>
    ''' Lithium, from Command2, the lowest atomic number in this file.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

        lblelement.Text = "Li"
        lblnum.Text = "3"
        lblname.Text = "Lithium"
        lblAtomic.Text = "6.941"
        lblOxidation.Text = " +1"
        lblMelting.Text = " 180.5"
        lblBoiling.Text = "1342"
        lblDensity.Text = "0.534"
        lblElectro.Text = "1.0"
        lblrad.Text = " 1.23"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Forecolor set
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'Number of elements viewed
    End Sub

    ''' <summary>
    ''' Zirconium. The single state "+4" has no comma, as is true of every one-state string here.
    ''' </summary>
    Private Sub Command20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command20.Click

        lblelement.Text = "Zr"
        lblnum.Text = "40"
        lblname.Text = "Zirconium"
        lblAtomic.Text = "91.224"
        lblOxidation.Text = "+4"
        lblMelting.Text = "1852"
        lblBoiling.Text = "4377"
        lblDensity.Text = "6.44"
        lblElectro.Text = "1.4"
        lblrad.Text = "1.45"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'forecolor set
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'The number of elements viewed
    End Sub

    ''' <summary>
    ''' Niobium, atomic number 41, between zirconium on Command20 and molybdenum on Command22.
    ''' </summary>
    Private Sub Command21_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command21.Click

        lblelement.Text = "Nb"
        lblnum.Text = "41"
        lblname.Text = "Niobium"
        ' The mass text "92.90638" has five decimal places while molybdenum's "95.94" has two;
        ' each label shows the precision of its own literal.
        lblAtomic.Text = "92.90638"
        lblOxidation.Text = "+3,5"
        lblMelting.Text = "2468"
        lblBoiling.Text = "4742"
        lblDensity.Text = "8.66"
        lblElectro.Text = "1.6"
        lblrad.Text = "1.34"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'forecolor set
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'The number of elements viewed
    End Sub

    ''' <summary>
    ''' Molybdenum, with oxidation text "+3,5,6" and the same seven white labels as every other
    ''' handler.
    ''' </summary>
    Private Sub Command22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command22.Click

        lblelement.Text = "Mo"
        lblnum.Text = "42"
        lblname.Text = "Molybdenum"
        lblAtomic.Text = "95.94"
        lblOxidation.Text = "+3,5,6"
        lblMelting.Text = "2617"
        lblBoiling.Text = "4612"
        lblDensity.Text = "9.01"
        lblElectro.Text = "1.8"
        lblrad.Text = "1.29"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Forecolor
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'Tthe number of elements viewed
    End Sub

    ''' <summary>
    ''' Technetium, the only handler in this file whose lblkind text is not "SOLID".
    ''' </summary>
    Private Sub Command23_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command23.Click

        lblelement.Text = "Tc"
        lblnum.Text = "43"
        lblname.Text = "Technetium"
        ' Unlike the parenthesized masses from Command111 to Command118, this whole-number mass
        ' "98" is written without parentheses.
        lblAtomic.Text = "98"
        lblOxidation.Text = "+4,6,7"
        lblMelting.Text = "2172"
        lblBoiling.Text = "4877"
        ' lblDensity gets the hyphen here while lblMelting, lblBoiling, lblElectro and lblrad all
        ' get numbers.
        lblDensity.Text = "-"
        lblElectro.Text = "1.9"
        lblrad.Text = "1.27"
        lblkind.Text = "ARTIFICIALLY PREPARED"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Forecolor
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'The number of elemenst viewed
    End Sub

    ''' <summary>
    ''' Hafnium, atomic number 72, the first of the handlers Command24 to Command26, which show 72,
    ''' 73 and 74.
    ''' </summary>
    Private Sub Command24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command24.Click

        lblelement.Text = "Hf"
        lblnum.Text = "72"
        lblname.Text = "Hafnium"
        lblAtomic.Text = "178.49"
        lblOxidation.Text = "+4"
        lblMelting.Text = "2227"
        lblBoiling.Text = "4602"
        lblDensity.Text = "13.1"
        lblElectro.Text = "1.3"
        lblrad.Text = "1.44"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Forecolor set
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'Show elements viewed
    End Sub

    ''' <summary>
    ''' Tantalum. It is bound by Handles to Command25, between hafnium on Command24 and tungsten on
    ''' Command26.
    ''' </summary>
    Private Sub Command25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command25.Click

        lblelement.Text = "Ta"
        lblnum.Text = "73"
        lblname.Text = "Tantalum"
        lblAtomic.Text = "180.85"
        lblOxidation.Text = "+5"
        lblMelting.Text = "2996"
        lblBoiling.Text = "5425"
        lblDensity.Text = "16.63"
        lblElectro.Text = "1.5"
        lblrad.Text = "1.34"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Forecolor set
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label1.Text = Label1.Text + 1 'The number of elements viewed
    End Sub

    ''' <summary>
    ''' Tungsten, the last handler here. Its melting text "3410" is the largest lblMelting value in
    ''' this file.
    ''' </summary>
    Private Sub Command26_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command26.Click

        lblelement.Text = "W"
        lblnum.Text = "74"
        lblname.Text = "Tungsten"
        lblAtomic.Text = "183.85"
        lblOxidation.Text = "+6"
        lblMelting.Text = "3410"
        lblBoiling.Text = "5660"
        lblDensity.Text = "19.3"
        lblElectro.Text = "1.7"
        lblrad.Text = "1.30"
        lblkind.Text = "SOLID"

        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF) 'Forecolor has been set
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' As in each handler, this increment follows the seven color lines, so the count is the
        ' final thing the handler changes.
        Label1.Text = Label1.Text + 1 'Showing elements viewed
    End Sub

End Class
