Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each element handler fills all eleven detail labels before it bumps Label1. A TextChanged
    ''' handler on Label1 reads these labels, so bumping first would log the previous element.
    ''' </summary>
    Private Sub Command92_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command92.Click
        ' The eleven values are fixed strings written verbatim, not numbers, so each keeps its
        ' exact formatting. Label1_TextChanged and Button1_Click later read them back by
        ' concatenation, in a different order from the one set here.
        lblelement.Text = "Nd"
        lblnum.Text = "60"
        lblname.Text = "Neodymium"
        lblAtomic.Text = "144.24"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1010"
        lblBoiling.Text = "3127"
        lblDensity.Text = "7.00"
        lblElectro.Text = "1.2"
        lblrad.Text = "1.64"
        lblkind.Text = "SOLID"
        ' FromOle(&HFFFFFF) is white. OLE colors are in BGR order, but all three channels are
        ' equal here.
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        ' The same seven labels, Label2 to Label6 plus Label30 and Label8, are set to white in
        ' every element handler. A change to this color list has to be repeated in each one.
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

        ' Text + 1 converts the string to a number, so empty or non-numeric text throws
        ' InvalidCastException. Example: "4" becomes "5". The value always changes, so TextChanged
        ' fires even when the same element is clicked twice.
        Label1.Text = Label1.Text + 1

    End Sub
    ''' <summary>
    ''' Pm follows the same steps as Command92: eleven fixed texts, the seven white labels, then the
    ''' Label1 bump. Only the strings differ.
    ''' </summary>
    Private Sub Command93_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command93.Click
        lblelement.Text = "Pm"
        lblnum.Text = "61"
        lblname.Text = "Promethium"
        ' The parentheses mark the mass number of the most stable isotope, not a measured weight.
        lblAtomic.Text = "(145)"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1080"
        lblBoiling.Text = "2460"
        lblDensity.Text = "7.22"
        ' A dash means no value is given for this field.
        lblElectro.Text = "-"
        lblrad.Text = "1.63"
        ' lblkind is free text rather than a fixed set of states, so a long phrase like this one
        ' appears unchanged in the history block and in the copied text.
        lblkind.Text = "ARTIFICIALLY PREPARED"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

        ' Assigning Label1.Text raises TextChanged synchronously, so Label1_TextChanged has
        ' already logged Pm by the time this handler returns.
        Label1.Text = Label1.Text + 1

    End Sub
    Private Sub Command94_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command94.Click
        lblelement.Text = "Sm"
        lblnum.Text = "62"
        lblname.Text = "Samarium"
        lblAtomic.Text = "150.36"
        ' Several oxidation states share one string, separated by a comma. Nothing splits it, so
        ' "+2,3" is shown and copied exactly as written.
        lblOxidation.Text = "+2,3"
        lblMelting.Text = "1072"
        lblBoiling.Text = "1778"
        lblDensity.Text = "7.54"
        lblElectro.Text = "1.2"
        lblrad.Text = "1.66"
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
    Private Sub Command95_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command95.Click
        lblelement.Text = "Eu"
        lblnum.Text = "63"
        lblname.Text = "Europium"
        lblAtomic.Text = "151.965"
        lblOxidation.Text = "+2,3"
        lblMelting.Text = "822"
        lblBoiling.Text = "1597"
        lblDensity.Text = "5.24"
        lblElectro.Text = "-"
        lblrad.Text = "1.85"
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
    Private Sub Command96_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command96.Click
        lblelement.Text = "Gd"
        lblnum.Text = "64"
        lblname.Text = "Gadolinium"
        lblAtomic.Text = "157.25"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1311"
        lblBoiling.Text = "3233"
        lblDensity.Text = "7.89"
        lblElectro.Text = "1.1"
        lblrad.Text = "1.61"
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
    Private Sub Command97_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command97.Click
        lblelement.Text = "Tb"
        lblnum.Text = "65"
        lblname.Text = "Terbium"
        ' The number of decimal places differs between elements, from two in 157.25 to four in
        ' 158.9254. As strings, each keeps the precision it was typed with.
        lblAtomic.Text = "158.9254"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1360"
        lblBoiling.Text = "3041"
        lblDensity.Text = "8.25"
        lblElectro.Text = "1.2"
        lblrad.Text = "1.59"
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
    Private Sub Command98_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command98.Click
        lblelement.Text = "Dy"
        lblnum.Text = "66"
        lblname.Text = "Dysprosium"
        ' Kept as text, "162.50" shows its trailing zero. The same value parsed to a Double and
        ' printed back would read 162.5.
        lblAtomic.Text = "162.50"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1409"
        lblBoiling.Text = "2335"
        lblDensity.Text = "8.56"
        lblElectro.Text = "-"
        lblrad.Text = "1.59"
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
    Private Sub Command99_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command99.Click
        lblelement.Text = "Ho"
        lblnum.Text = "67"
        lblname.Text = "Holmium"
        lblAtomic.Text = "164.9304"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1470"
        lblBoiling.Text = "2720"
        lblDensity.Text = "8.78"
        lblElectro.Text = "1.2"
        lblrad.Text = "1.58"
        lblkind.Text = "SOLID"
        Label2.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label4.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label5.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label6.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label30.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        Label8.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)


        ' Holmium, number 67, ends the run handled by Command92 to Command99, where the atomic
        ' number rises by one per button: 92 gives 60, 93 gives 61, up to 99 giving 67.
        Label1.Text = Label1.Text + 1

    End Sub

    ''' <summary>
    ''' cmd's start command opens the URL in the default browser. Shell returns without waiting for
    ''' it.
    ''' </summary>
    Private Sub mfalink_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mfalink.Click
        ' Shell hands the whole line to cmd, which parses it. The process ID that Shell returns is
        ' ignored.
        Shell("cmd /c start http://www.vendor-site.example")
    End Sub

    ''' <summary>
    ''' The Load handler does nothing, so Label1 must already hold numeric text when the form first
    ''' appears. Otherwise the first element click throws at the increment.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' This keeps the same order as the Command handlers: labels first, Label1 last.
    ''' </summary>
    Private Sub Lanthanum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With no Handles clause, this method runs only if a control's Click event is attached to
        ' it with AddHandler. Its body otherwise mirrors the Command handlers, here for element
        ' 57.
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

    Private Sub Command104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command104.Click
        ' Actinium, number 89, sits outside the 57 to 67 run of the other handlers but follows the
        ' same steps.
        lblelement.Text = "Ac"
        lblnum.Text = "89"
        lblname.Text = "Actinium"
        lblAtomic.Text = "227.0278"
        lblOxidation.Text = "+3"
        lblMelting.Text = "1050"
        lblBoiling.Text = "3200"
        ' The dashes stay as plain text; the shown code only concatenates these fields and never
        ' parses them.
        lblDensity.Text = "-"
        lblElectro.Text = "1.1"
        lblrad.Text = "-"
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
    ''' This builds the same 11-line block as Label1_TextChanged, so keep the two in step. The
    ''' result is never empty, which Clipboard.SetText would reject.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Lines run Name, Symbol, Atomic No., then the remaining fields, and lblrad is printed
        ' under the "Radiation:" caption. Example: Nd gives a first line "Name: Neodymium" and a
        ' last line "Kind: SOLID" followed by a line break.
        TextBox1.Text = ("Name: " & lblname.Text & vbNewLine & "Symbol: " & lblelement.Text & vbNewLine & _
                "Atomic No. " & lblnum.Text & vbNewLine & "Atomic Weight: " & lblAtomic.Text & vbNewLine & _
                "Oxidation State: " & lblOxidation.Text & vbNewLine & "Melting Point: " & lblMelting.Text & vbNewLine & _
                "Boiling Point: " & lblBoiling.Text & vbNewLine & "Density: " & lblDensity.Text & vbNewLine & _
                "Electronegativity: " & lblElectro.Text & vbNewLine & "Radiation: " & lblrad.Text & vbNewLine & _
                "Kind: " & lblkind.Text & vbNewLine)
        ' With no Try block, an ExternalException from Clipboard.SetText, raised when the
        ' clipboard cannot be opened, propagates out of this click handler.
        Clipboard.SetText(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Form2 here is the default form instance, so its controls keep their contents between
    ''' openings.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Setting Visible to False and then True leaves Form2 shown whether or not it was already
        ' open.
        Form2.Visible = False
        Form2.Visible = True
        ' Form2 gets only the current block, as last built by Label1_TextChanged or Button1_Click,
        ' not the whole TextBox2 history.
        Form2.TextBox1.Text = TextBox1.Text
        ' The whole history is copied again each time, so clearing first avoids duplicates. The
        ' order is kept, so item i here matches entry i of TextBox2.
        Form2.ListBox1.Items.Clear()
        For i As Integer = 0 To ListBox1.Items.Count - 1 Step 1
            ' Each name is lowercased for Form2 only: "Neodymium" in ListBox1 appears as
            ' "neodymium" there, while ListBox1 keeps its casing. An empty ListBox1 leaves Form2's
            ' list empty, since the loop runs zero times.
            Form2.ListBox1.Items.Add(ListBox1.Items(i).ToString.ToLower)
        Next

    End Sub

    ''' <summary>
    ''' Only names longer than two characters add a history entry.
    ''' </summary>
    Private Sub Label1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.TextChanged

        ' Example: "Neodymium" has length 9 and passes. The check looks at lblname, not
        ' lblelement, so a two-letter symbol such as "Nd" plays no part. When the check fails, the
        ' new Label1 value still stands but nothing is logged.
        If (lblname.Text.Length > 2) Then
            ' Inserting at 0 puts the newest name first, matching the prepend to TextBox2 below.
            ' Form2 relies on both lists having the same order.
            ListBox1.Items.Insert(0, lblname.Text)
            TextBox1.Text = ("Name: " & lblname.Text & vbNewLine & "Symbol: " & lblelement.Text & vbNewLine & _
                "Atomic No. " & lblnum.Text & vbNewLine & "Atomic Weight: " & lblAtomic.Text & vbNewLine & _
                "Oxidation State: " & lblOxidation.Text & vbNewLine & "Melting Point: " & lblMelting.Text & vbNewLine & _
                "Boiling Point: " & lblBoiling.Text & vbNewLine & "Density: " & lblDensity.Text & vbNewLine & _
                "Electronegativity: " & lblElectro.Text & vbNewLine & "Radiation: " & lblrad.Text & vbNewLine & _
                "Kind: " & lblkind.Text & vbNewLine)
            ' Each block already ends with vbNewLine, so the two extra ones leave two blank lines
            ' before the older entry. Example: after clicking Nd then Pm, TextBox2 starts with the
            ' Pm block, followed by the Nd block. The text grows with every logged click.
            TextBox2.Text = TextBox1.Text & vbNewLine & vbNewLine & TextBox2.Text

        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Form3 is shown before navigating. As a default instance it keeps its browser between
        ' clicks, so each click replaces the page already loaded.
        Form3.Visible = True
        ' Names shorter than two characters fall back to the general table site.
        If lblname.Text.Length > 1 Then
            ' Example: "Neodymium" yields title=Neodymium&printable=yes in the query. The
            ' threshold here is more than one character, while Label1_TextChanged needs more than
            ' two, so a two-character name opens an article but is never logged.
            Form3.WebBrowser1.Navigate("http://en.wikipedia.org/w/index.php?title=" & lblname.Text & "&printable=yes")
        Else : Form3.WebBrowser1.Navigate("http://ptable.com")
        End If

    End Sub

    Private Sub mfalink2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mfalink2.Click
        ' This uses the same cmd start call as mfalink_Click, with a different address. Nothing
        ' waits for or checks the browser.
        Shell("cmd /c start http://www.vendor-home.example")
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Setting Visible shows AboutBox1 modelessly, so Form1 stays usable while it is open. A
        ' second click on a box that is already visible changes nothing.
        AboutBox1.Visible = True
    End Sub


End Class
