''' <summary>
''' Works out the series resistor for LEDs driven from a supply, in one of three modes picked in
''' ComboBox1: one LED, LEDs in series, or LEDs in parallel. Picking a mode clears the input and
''' result boxes and shows that mode's colour combo, count row and calculate button. Picking a
''' colour then fills in a preset LED voltage and current and shows one matching picture. The
''' visible calculate button reads the boxes as numbers and writes the resistance and the resistor's
''' power back as text. All state lives in the form's controls, so switching mode wipes whatever an
''' earlier colour choice or calculation put there.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Rebuilds the form whenever the mode changes. Every case sets the same full set of controls,
    ''' so the outcome never depends on the previous mode. The cases differ only in which colour
    ''' combo, calculate button and generic picture are visible, whether the count row is shown, and
    ''' what the count box starts with.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Index 0 is the single-LED mode, 1 the series mode and 2 the parallel mode, matching the
        ' calculate button each case shows. Index -1 or any higher index matches no case and
        ' leaves every control as it was.
        Select Case ComboBox1.SelectedIndex

            'STANDARDNÍ
            Case 0

                ' All three modes set the same 372 by 215 size, so switching between modes never
                ' resizes the window once a first mode has been chosen.
                Me.Width = 372
                Me.Height = 215

                Label2.Visible = True

                Standartni_Combo.Visible = True
                ' The colour combo's text is emptied so no colour appears chosen while the LED
                ' voltage and current boxes below are blank.
                Standartni_Combo.Text = ""

                Seriove_Combo.Visible = False

                Paralelni_Combo.Visible = False

                Label3.Visible = True
                Vikon_Text.Visible = True
                ' The result boxes are emptied so a resistance or power computed in another mode
                ' does not sit beside the new mode's empty inputs.
                Vikon_Text.Text = ""

                Label4.Visible = True
                Odpor_Text.Visible = True
                Odpor_Text.Text = ""

                V_Zdroj.Visible = True
                V_Zdroj_Text.Visible = True
                V_Zdroj_Text.Text = ""

                U_LED.Visible = True
                U_LED_Text.Visible = True
                ' Clearing the LED voltage and current removes any preset an earlier colour choice
                ' wrote; the user must pick a colour again or type both values before calculating.
                U_LED_Text.Text = ""
                Label5.Visible = True

                I_LED.Visible = True
                I_LED_Text.Visible = True
                I_LED_Text.Text = ""
                Label6.Visible = True

                ' The single-LED calculation never reads the count box, so its row is hidden and
                ' its text emptied here.
                Pocet_LED.Visible = False
                Pocet_LED_Text.Visible = False
                Pocet_LED_Text.Text = ""
                Label7.Visible = False

                ' Exactly one calculate button is visible in each mode, which decides which of the
                ' three click handlers below the user can run.
                Standart_Vypocitej.Visible = True

                Seriovi_Vypocitej.Visible = False

                Paralelni_Vypocitej.Visible = False

                ' Only the mode's generic picture is visible; all eighteen colour pictures stay
                ' hidden until a colour is picked in one of the combo handlers below.
                Standart.Visible = True

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

                'SÉRIÉ
            Case 1

                ' Series layout: the same boxes as the single-LED mode, plus the count row, with
                ' Seriove_Combo and Seriovi_Vypocitej in place of the single-LED combo and button.
                Me.Width = 372
                Me.Height = 215

                Label2.Visible = True

                Standartni_Combo.Visible = False

                Seriove_Combo.Visible = True
                ' Clearing the series combo's text means no colour shows as chosen, matching the
                ' blank LED boxes below.
                Seriove_Combo.Text = ""

                Paralelni_Combo.Visible = False

                Label3.Visible = True
                Vikon_Text.Visible = True
                Vikon_Text.Text = ""

                Label4.Visible = True
                Odpor_Text.Visible = True
                Odpor_Text.Text = ""

                V_Zdroj.Visible = True
                V_Zdroj_Text.Visible = True
                V_Zdroj_Text.Text = ""

                U_LED.Visible = True
                U_LED_Text.Visible = True
                U_LED_Text.Text = ""
                Label5.Visible = True

                I_LED.Visible = True
                I_LED_Text.Visible = True
                I_LED_Text.Text = ""
                Label6.Visible = True

                Pocet_LED.Visible = True
                Pocet_LED_Text.Visible = True
                ' The count starts at 2. The series formula subtracts the LED voltage once per
                ' LED, so this value directly scales the voltage taken off the supply.
                Pocet_LED_Text.Text = "2"
                Label7.Visible = True

                Standart_Vypocitej.Visible = False

                ' Only the series button is shown, so a click can only reach
                ' Seriovi_Vypocitej_Click.
                Seriovi_Vypocitej.Visible = True

                Paralelni_Vypocitej.Visible = False

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                ' The series generic picture replaces the single-LED one until a colour is picked.
                Seriove.Visible = True

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

                'PARALELNI
            Case 2

                ' Parallel layout: like the series mode, but with Paralelni_Combo,
                ' Paralelni_Vypocitej and the parallel picture. The count row is set after the
                ' buttons here, which changes nothing because this handler reads no control.
                Me.Width = 372
                Me.Height = 215

                Label2.Visible = True

                Standartni_Combo.Visible = False

                Seriove_Combo.Visible = False

                Paralelni_Combo.Visible = True
                Paralelni_Combo.Text = ""

                Label3.Visible = True
                Vikon_Text.Visible = True
                Vikon_Text.Text = ""

                Label4.Visible = True
                Odpor_Text.Visible = True
                Odpor_Text.Text = ""

                V_Zdroj.Visible = True
                V_Zdroj_Text.Visible = True
                V_Zdroj_Text.Text = ""

                U_LED.Visible = True
                U_LED_Text.Visible = True
                U_LED_Text.Text = ""
                Label5.Visible = True

                I_LED.Visible = True
                I_LED_Text.Visible = True
                I_LED_Text.Text = ""
                Label6.Visible = True

                Standart_Vypocitej.Visible = False

                Seriovi_Vypocitej.Visible = False

                ' Only the parallel button is shown, so a click reaches Paralelni_Vypocitej_Click
                ' alone.
                Paralelni_Vypocitej.Visible = True

                Pocet_LED.Visible = True
                Pocet_LED_Text.Visible = True
                ' The count again starts at 2. In parallel it multiplies the current instead, so
                ' two LEDs at 20 mA draw 0.04 A through the resistor.
                Pocet_LED_Text.Text = "2"
                Label7.Visible = True

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                ' The parallel generic picture is the only visible picture until a colour is
                ' picked.
                Paralelni.Visible = True

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

        End Select

    End Sub

    ''' <summary>
    ''' Writes the LED voltage and current preset for the chosen index into the input boxes. It then
    ''' shows only the matching Standart_ picture and hides every other picture of all three modes.
    ''' The supply voltage and the result boxes are left as they are, so an earlier result stays on
    ''' screen until the next calculation. Index -1 matches no case and changes nothing.
    ''' </summary>
    Private Sub Standartni_Combo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Standartni_Combo.SelectedIndexChanged

        Select Case Standartni_Combo.SelectedIndex

            Case 0

                ' The presets are text with a comma as the decimal mark. The calculate handlers
                ' convert them with the current culture, so 3,5 reads as 3.5 volts only where that
                ' culture uses a comma. Current is entered in milliamps, which the handlers divide
                ' by 1000.
                U_LED_Text.Text = "3,5"
                I_LED_Text.Text = "20"

                ' The mode's generic picture is hidden so the colour picture shown next takes its
                ' place.
                Standart.Visible = False

                Standart_Bila.Visible = True
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                ' The other modes' pictures are hidden too. All 21 pictures are set with exactly
                ' one True, so exactly one stays visible whatever was showing before.
                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 1

                ' Index 1 differs from index 0 only in its lower voltage preset of 1,9.
                U_LED_Text.Text = "1,9"
                I_LED_Text.Text = "20"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = True
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 2

                ' Index 2 uses the same 3,5 and 20 presets as index 0; only the picture shown
                ' differs.
                U_LED_Text.Text = "3,5"
                I_LED_Text.Text = "20"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = True
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 3

                ' Indexes 3 and 5 share the 2 volt, 25 milliamp preset, the only presets above 20
                ' milliamps.
                U_LED_Text.Text = "2"
                I_LED_Text.Text = "25"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = True
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 4

                ' Index 4 presets 2,2 volts at 20 milliamps.
                U_LED_Text.Text = "2,2"
                I_LED_Text.Text = "20"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = True
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 5

                U_LED_Text.Text = "2"
                I_LED_Text.Text = "25"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = True

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

        End Select

    End Sub

    ''' <summary>
    ''' Series colour handler. It holds the same six presets in the same index order as the
    ''' single-LED combo, but shows a Seriove_ picture. A change to one preset table has to be
    ''' copied into the other two handlers to keep the three modes giving the same values for a
    ''' colour.
    ''' </summary>
    Private Sub Seriove_Combo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seriove_Combo.SelectedIndexChanged

        Select Case Seriove_Combo.SelectedIndex

            Case 0

                ' Same preset as index 0 of the single-LED combo; the series calculation
                ' multiplies this voltage by the count.
                U_LED_Text.Text = "3,5"
                I_LED_Text.Text = "20"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                ' The Seriove_ picture for the chosen index is the only one left visible.
                Seriove_Bile.Visible = True
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 1

                U_LED_Text.Text = "1,9"
                I_LED_Text.Text = "20"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = True
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 2

                U_LED_Text.Text = "3,5"
                I_LED_Text.Text = "20"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = True
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 3

                U_LED_Text.Text = "2"
                I_LED_Text.Text = "25"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = True
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 4

                U_LED_Text.Text = "2,2"
                I_LED_Text.Text = "20"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = True
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 5

                U_LED_Text.Text = "2"
                I_LED_Text.Text = "25"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = True

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

        End Select

    End Sub

    ''' <summary>
    ''' Parallel colour handler with the same preset table again; it shows a Paralelni_ picture for
    ''' the chosen index.
    ''' </summary>
    Private Sub Paralelni_Combo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Paralelni_Combo.SelectedIndexChanged

        Select Case Paralelni_Combo.SelectedIndex

            Case 0

                ' Same preset as index 0 of the other combos; the parallel calculation multiplies
                ' this current by the count.
                U_LED_Text.Text = "3,5"
                I_LED_Text.Text = "20"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = True
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 1

                U_LED_Text.Text = "1,9"
                I_LED_Text.Text = "20"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = True
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 2

                U_LED_Text.Text = "3,5"
                I_LED_Text.Text = "20"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = True
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 3

                U_LED_Text.Text = "2"
                I_LED_Text.Text = "25"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = True
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = False

            Case 4

                U_LED_Text.Text = "2,2"
                I_LED_Text.Text = "20"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = True
                Paralelni_Zluta.Visible = False

            Case 5

                U_LED_Text.Text = "2"
                I_LED_Text.Text = "25"

                Standart.Visible = False

                Standart_Bila.Visible = False
                Standart_Cervena.Visible = False
                Standart_Modra.Visible = False
                Standart_Oranzova.Visible = False
                Standart_Zelena.Visible = False
                Standart_Zluta.Visible = False

                Seriove.Visible = False

                Seriove_Bile.Visible = False
                Seriove_Cervene.Visible = False
                Seriove_Modre.Visible = False
                Seriove_Oranzove.Visible = False
                Seriove_Zelene.Visible = False
                Seriove_Zlute.Visible = False

                Paralelni.Visible = False

                Paralelni_Bila.Visible = False
                Paralelni_Cervana.Visible = False
                Paralelni_Modra.Visible = False
                Paralelni_Oranzova.Visible = False
                Paralelni_Zelena.Visible = False
                Paralelni_Zluta.Visible = True

        End Select

    End Sub

    ''' <summary>
    ''' Single-LED calculation. The resistor drops whatever voltage the LED does not, so R = (supply
    ''' − LED voltage) / current and power = that drop × current. With 12 V, 3,5 V and 20 mA: 8.5 /
    ''' 0.02 = 425 Ω and 8.5 × 0.02 = 0.17 W.
    ''' </summary>
    Private Sub Standart_Vypocitej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Standart_Vypocitej.Click

        Try

            '---Standardní---
            Dim dProudNaDiodu As String
            ' The same current is computed twice. dProudNaDiodu is held as text and converted back
            ' to a Double for the resistance, while dProudNaDioduEl stays a Double for the power.
            Dim dProudNaDioduEl As Double

            Dim dUZdoju As Double
            Dim dUDiody As Double
            Dim dUOdTot As Double
            Dim dOdpor As String
            Dim dVykon As String

            ' Assigning a box's text to a Double converts it with the current culture. An empty or
            ' non-numeric box throws at one of these conversions and jumps to the Catch before
            ' either result box is written.
            dUZdoju = V_Zdroj_Text.Text
            dUDiody = U_LED_Text.Text

            ' Dividing by 1000 turns the milliamp entry into amps; for example, 20 becomes 0.02.
            dProudNaDiodu = I_LED_Text.Text / 1000
            ' A current of 0 raises no exception, because Double division gives an infinite or NaN
            ' value, which is then written out. A supply lower than the LED voltage gives a
            ' negative resistance.
            dOdpor = (dUZdoju - dUDiody) / dProudNaDiodu

            ' Two spaces separate the number from its unit in both result boxes.
            Odpor_Text.Text = dOdpor & "  Ω"

            ' The resistor's voltage is worked out again straight from the text boxes. VB converts
            ' both strings to Double before subtracting, so this equals dUZdoju − dUDiody.
            dUOdTot = V_Zdroj_Text.Text - U_LED_Text.Text
            dProudNaDioduEl = I_LED_Text.Text / 1000

            ' The power is the resistor's voltage times the current through it, here 8.5 × 0.02 =
            ' 0.17 W for the example above.
            dVykon = dUOdTot * dProudNaDioduEl

            Vikon_Text.Text = dVykon & "  W"

        Catch ex As Exception

            ' Every exception lands here. Each empty box gives one message box, in this order; when
            ' no box is empty, a box holds text that does not convert to a number, and one message
            ' says so. The result labels then keep their earlier text, because every conversion
            ' runs before Odpor_Text is assigned.
            If V_Zdroj_Text.Text = "" Then

                MessageBox.Show("Není zadáno napětí zdroje!             ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

            If U_LED_Text.Text = "" Then

                MessageBox.Show("Není zadáno napětí LED diod!                ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

            If I_LED_Text.Text = "" Then

                MessageBox.Show("Není zadán proud LED diod!                  ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

            If V_Zdroj_Text.Text <> "" And U_LED_Text.Text <> "" And I_LED_Text.Text <> "" Then

                MessageBox.Show("Zadaná hodnota není číslo!                  ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

        End Try

    End Sub

    ''' <summary>
    ''' Series calculation. All LEDs share one current and their voltages add, so R = (supply −
    ''' count × LED voltage) / current. With 12 V, three 2 V LEDs and 25 mA: (12 − 6) / 0.025 = 240
    ''' Ω and 6 × 0.025 = 0.15 W.
    ''' </summary>
    Private Sub Seriovi_Vypocitej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seriovi_Vypocitej.Click

        Try

            '---Sériové zapojení---
            Dim dProudNaDiodu As String
            Dim dProudNaDioduEl As Double
            Dim dPocetDiod As Double
            Dim dUZdoju As Double
            Dim dUDiody As Double
            Dim dUOdTot As Double
            Dim dVykon As String
            Dim dOdpor As String

            ' Each box is converted in turn, and the first empty or non-numeric one throws.
            ' Control then goes to the Catch before either result box changes.
            dUZdoju = V_Zdroj_Text.Text
            dUDiody = U_LED_Text.Text

            dProudNaDiodu = I_LED_Text.Text / 1000
            ' The count is read as a Double, so a fraction such as 2,5 converts without error;
            ' nothing here checks that it is a positive whole number.
            dPocetDiod = Pocet_LED_Text.Text
            ' When count × LED voltage exceeds the supply the result is negative: 5 V with two 3,5
            ' V LEDs at 20 mA gives (5 − 7) / 0.02 = −100 Ω. A count of 0 reduces to supply /
            ' current.
            dOdpor = (dUZdoju - dUDiody * dPocetDiod) / dProudNaDiodu

            Odpor_Text.Text = dOdpor & "  Ω"

            ' VB multiplies the converted LED voltage by the count before subtracting it from the
            ' converted supply, matching the drop used for the resistance.
            dUOdTot = V_Zdroj_Text.Text - U_LED_Text.Text * dPocetDiod
            dProudNaDioduEl = I_LED_Text.Text / 1000

            ' The one shared current passes through the resistor, so the power uses the per-LED
            ' current without scaling it by the count.
            dVykon = dUOdTot * dProudNaDioduEl

            Vikon_Text.Text = dVykon & "  W"

        Catch ex As Exception

            ' Runs the single-LED handler's checks plus a fourth one for the count box, which
            ' comes last in the order of messages.
            If V_Zdroj_Text.Text = "" Then

                MessageBox.Show("Není zadáno napětí zdroje!             ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

            If U_LED_Text.Text = "" Then

                MessageBox.Show("Není zadáno napětí LED diod!                ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

            If I_LED_Text.Text = "" Then

                MessageBox.Show("Není zadán proud LED diod!                  ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

            ' The count box can only be empty if the user cleared it, since series mode starts it
            ' at 2.
            If Pocet_LED_Text.Text = "" Then

                MessageBox.Show("Není zadán počet LED diod!                  ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

            ' The not-a-number message also needs a non-empty count, so an empty count on its own
            ' produces only the count message.
            If V_Zdroj_Text.Text <> "" And U_LED_Text.Text <> "" And I_LED_Text.Text <> "" And Pocet_LED_Text.Text <> "" Then

                MessageBox.Show("Zadaná hodnota není číslo!                  ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

        End Try

    End Sub

    ''' <summary>
    ''' Parallel calculation. Each LED gets the full LED voltage and the resistor carries every
    ''' LED's current, so R = (supply − LED voltage) / (count × current). With 5 V, 2 V LEDs, 20 mA
    ''' and three LEDs: 3 / 0.06 = 50 Ω and 3 × 0.06 = 0.18 W.
    ''' </summary>
    Private Sub Paralelni_Vypocitej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Paralelni_Vypocitej.Click

        Try

            '---Paralelní zapojení---
            Dim dProudNaDiodu As String
            ' dProudCelkem holds the total current in amps for the power, while dProudNaDiodu
            ' holds one LED's current as text for the resistance.
            Dim dProudCelkem As Double
            Dim dPocetDiod As Double
            Dim dUZdoju As Double
            Dim dUDiody As Double
            Dim dUOdTot As Double
            Dim dVykon As String
            Dim dOdpor As String

            dUZdoju = V_Zdroj_Text.Text
            dUDiody = U_LED_Text.Text

            dProudNaDiodu = I_LED_Text.Text / 1000
            dPocetDiod = Pocet_LED_Text.Text
            ' A count or current of 0 makes the divisor 0, which gives an infinite or NaN result
            ' instead of an exception. A larger count always lowers the resistance for fixed
            ' voltages.
            dOdpor = (dUZdoju - dUDiody) / (dProudNaDiodu * dPocetDiod)

            Odpor_Text.Text = dOdpor & "  Ω"

            dUOdTot = V_Zdroj_Text.Text - U_LED_Text.Text
            ' Multiplying before dividing by 1000 gives the same total as dProudNaDiodu × count,
            ' e.g. 20 × 3 / 1000 = 0.06 A.
            dProudCelkem = I_LED_Text.Text * dPocetDiod / 1000

            ' The power uses the total current, so for fixed voltages it grows in step with the
            ' count.
            dVykon = dUOdTot * dProudCelkem

            Vikon_Text.Text = dVykon & "  W"

        Catch ex As Exception

            ' Same order of messages as the series handler: supply, LED voltage, LED current, then
            ' count.
            If V_Zdroj_Text.Text = "" Then

                MessageBox.Show("Není zadáno napětí zdroje!             ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

            If U_LED_Text.Text = "" Then

                MessageBox.Show("Není zadáno napětí LED diod!                ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

            If I_LED_Text.Text = "" Then

                MessageBox.Show("Není zadán proud LED diod!                  ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

            ' As in series mode, the count starts at 2, so this message appears only after the
            ' user clears that box.
            If Pocet_LED_Text.Text = "" Then

                MessageBox.Show("Není zadán počet LED diod!                  ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

            ' Reached only when all four boxes hold text, so at least one of them failed to
            ' convert to a number.
            If V_Zdroj_Text.Text <> "" And U_LED_Text.Text <> "" And I_LED_Text.Text <> "" And Pocet_LED_Text.Text <> "" Then

                MessageBox.Show("Zadaná hodnota není číslo!                  ", "Error",
                                 MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If

        End Try

    End Sub

End Class
