' Two forms on two test threads at once crash the test host under Mono.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as the program creates it, the way a user's clicks do: a list choice through the
''' ComboBox's SelectedIndex, typing through a TextBox's Text and a press through the Button's
''' PerformClick. Runs under a Czech number format (sk-SK under Mono), as the README's commands set.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    Private Sub Pick(ByVal combo As String, ByVal index As Integer)
        CType(form.Controls(combo), ComboBox).SelectedIndex = index
    End Sub

    Private Sub Type(ByVal box As String, ByVal text As String)
        form.Controls(box).Text = text
    End Sub

    Private Function Shown(ByVal name As String) As Boolean
        Return form.Controls(name).Visible
    End Function

    Private Function Shows(ByVal name As String) As String
        Return form.Controls(name).Text
    End Function

    Private Function ShownPictures() As String()
        Return form.Controls.OfType(Of PictureBox)().Where(Function(p) p.Visible).Select(Function(p) p.Name).ToArray()
    End Function

    ''' <summary>Presses a button and returns the captions of the message boxes it showed, closing each.</summary>
    Private Function PressClosingMessages(ByVal button As String) As List(Of String)
        Dim captions As New List(Of String)
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                            captions.Add(box.Text)
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            CType(form.Controls(button), Button).PerformClick()
        End Using
        Return captions
    End Function

    <Fact>
    Public Sub Start_OffersTheWiringTypesAndHidesTheInputs()
        Assert.Equal("LED Kalkulačka", form.Text)
        Assert.Equal({"Standardní", "Sériové", "Paralelní"}, CType(form.Controls("ComboBox1"), ComboBox).Items.Cast(Of String)())
        For Each name In {"V_Zdroj_Text", "U_LED_Text", "I_LED_Text", "Pocet_LED_Text", "Standart_Vypocitej", "Seriovi_Vypocitej", "Paralelni_Vypocitej"}
            Assert.False(Shown(name), name)
        Next
    End Sub

    <Fact>
    Public Sub WiringType_ShowsItsOwnColoursButtonAndPictureOnly()
        Dim combos = {"Standartni_Combo", "Seriove_Combo", "Paralelni_Combo"}
        Dim buttons = {"Standart_Vypocitej", "Seriovi_Vypocitej", "Paralelni_Vypocitej"}
        Dim pictures = {"Standart", "Seriove", "Paralelni"}
        ' Standardní comes last, so that it must hide what Paralelní showed.
        For Each chosen In {1, 2, 0}
            Pick("ComboBox1", chosen)
            For other = 0 To 2
                Assert.Equal(other = chosen, Shown(combos(other)))
                Assert.Equal(other = chosen, Shown(buttons(other)))
            Next
            Assert.Equal({pictures(chosen)}, ShownPictures())
            Assert.True(Shown("V_Zdroj_Text"))
            Assert.Equal(chosen > 0, Shown("Pocet_LED_Text"))
            If chosen > 0 Then Assert.Equal("2", Shows("Pocet_LED_Text"))
        Next
    End Sub

    <Fact>
    Public Sub Colour_FillsItsTypicalValuesAndShowsItsPictureAlone()
        Dim combos = {"Standartni_Combo", "Seriove_Combo", "Paralelni_Combo"}
        Dim pictures = {
            {"Standart_Bila", "Standart_Cervena", "Standart_Modra", "Standart_Oranzova", "Standart_Zelena", "Standart_Zluta"},
            {"Seriove_Bile", "Seriove_Cervene", "Seriove_Modre", "Seriove_Oranzove", "Seriove_Zelene", "Seriove_Zlute"},
            {"Paralelni_Bila", "Paralelni_Cervana", "Paralelni_Modra", "Paralelni_Oranzova", "Paralelni_Zelena", "Paralelni_Zluta"}}
        Dim volts = {"3,5", "1,9", "3,5", "2", "2,2", "2"}
        Dim milliamps = {"20", "20", "20", "25", "20", "25"}
        For chosen = 0 To 2
            Pick("ComboBox1", chosen)
            For colour = 0 To 5
                Pick(combos(chosen), colour)
                Assert.Equal(volts(colour), Shows("U_LED_Text"))
                Assert.Equal(milliamps(colour), Shows("I_LED_Text"))
                Assert.Equal({pictures(chosen, colour)}, ShownPictures())
            Next
        Next
    End Sub

    <Fact>
    Public Sub Standard_GivesResistorAndPowerForOneLed()
        Pick("ComboBox1", 0)
        Pick("Standartni_Combo", 0)
        Type("V_Zdroj_Text", "12")
        Assert.Empty(PressClosingMessages("Standart_Vypocitej"))
        Assert.Equal("425  Ω", Shows("Odpor_Text"))
        Assert.Equal("0,17  W", Shows("Vikon_Text"))
    End Sub

    <Fact>
    Public Sub Series_AddsTheLedDropsUp()
        Pick("ComboBox1", 1)
        Pick("Seriove_Combo", 0)
        Type("V_Zdroj_Text", "12")
        Type("Pocet_LED_Text", "3")
        Assert.Empty(PressClosingMessages("Seriovi_Vypocitej"))
        Assert.Equal("75  Ω", Shows("Odpor_Text"))
        Assert.Equal("0,03  W", Shows("Vikon_Text"))
    End Sub

    <Fact>
    Public Sub Parallel_AddsTheLedCurrentsUp()
        Pick("ComboBox1", 2)
        Pick("Paralelni_Combo", 1)
        Type("V_Zdroj_Text", "5")
        Type("Pocet_LED_Text", "3")
        Assert.Empty(PressClosingMessages("Paralelni_Vypocitej"))
        Assert.Equal("51,6666666666667  Ω", Shows("Odpor_Text"))
        Assert.Equal("0,186  W", Shows("Vikon_Text"))
    End Sub

    <Fact>
    Public Sub EmptyBoxes_ShowOneErrorEachAndKeepTheEarlierResults()
        Pick("ComboBox1", 1)
        Pick("Seriove_Combo", 0)
        Type("V_Zdroj_Text", "12")
        Type("Pocet_LED_Text", "3")
        Assert.Empty(PressClosingMessages("Seriovi_Vypocitej"))
        Type("V_Zdroj_Text", "")
        Type("Pocet_LED_Text", "")
        Assert.Equal({"Error", "Error"}, PressClosingMessages("Seriovi_Vypocitej"))
        Assert.Equal("75  Ω", Shows("Odpor_Text"))
        Assert.Equal("0,03  W", Shows("Vikon_Text"))
    End Sub

End Class
