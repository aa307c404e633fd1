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
    Private ReadOnly colourLists As String() = {"Standartni_Combo", "Seriove_Combo", "Paralelni_Combo"}
    Private ReadOnly calculateButtons As String() = {"Standart_Vypocitej", "Seriovi_Vypocitej", "Paralelni_Vypocitej"}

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

    Private Function Results() As String()
        Return {Shows("Odpor_Text"), Shows("Vikon_Text")}
    End Function

    ''' <summary>
    ''' Chooses the wiring type and colour, types the supply voltage (and the count, unless Nothing),
    ''' presses that type's calculate button and returns the captions of the message boxes it showed.
    ''' </summary>
    Private Function Calculate(ByVal wiring As Integer, ByVal colour As Integer, ByVal supply As String, ByVal count As String) As List(Of String)
        Pick("ComboBox1", wiring)
        Pick(colourLists(wiring), colour)
        Type("V_Zdroj_Text", supply)
        If count IsNot Nothing Then Type("Pocet_LED_Text", count)
        Return PressClosingMessages(calculateButtons(wiring))
    End Function

    <Fact>
    Public Sub Start_OffersTheWiringTypesAndHidesTheInputs()
        Assert.Equal("LED Kalkulačka", form.Text)
        Assert.Equal({"Standardní", "Sériové", "Paralelní"}, CType(form.Controls("ComboBox1"), ComboBox).Items.Cast(Of String)())
        For Each name In {"V_Zdroj_Text", "U_LED_Text", "I_LED_Text", "Pocet_LED_Text"}.Concat(calculateButtons)
            Assert.False(Shown(name), name)
        Next
    End Sub

    <Fact>
    Public Sub WiringType_ShowsItsOwnColoursButtonAndPictureOnly()
        Dim pictures = {"Standart", "Seriove", "Paralelni"}
        ' Standardní comes last, so that it must hide what Paralelní showed.
        For Each chosen In {1, 2, 0}
            Pick("ComboBox1", chosen)
            For other = 0 To 2
                Assert.Equal(other = chosen, Shown(colourLists(other)))
                Assert.Equal(other = chosen, Shown(calculateButtons(other)))
            Next
            Assert.Equal({pictures(chosen)}, ShownPictures())
            Assert.True(Shown("V_Zdroj_Text"))
            Assert.Equal(chosen > 0, Shown("Pocet_LED_Text"))
            If chosen > 0 Then Assert.Equal("2", Shows("Pocet_LED_Text"))
        Next
    End Sub

    <Fact>
    Public Sub Colour_FillsItsTypicalValuesAndShowsItsPictureAlone()
        Dim pictures = {
            {"Standart_Bila", "Standart_Cervena", "Standart_Modra", "Standart_Oranzova", "Standart_Zelena", "Standart_Zluta"},
            {"Seriove_Bile", "Seriove_Cervene", "Seriove_Modre", "Seriove_Oranzove", "Seriove_Zelene", "Seriove_Zlute"},
            {"Paralelni_Bila", "Paralelni_Cervana", "Paralelni_Modra", "Paralelni_Oranzova", "Paralelni_Zelena", "Paralelni_Zluta"}}
        Dim volts = {"3,5", "1,9", "3,5", "2", "2,2", "2"}
        Dim milliamps = {"20", "20", "20", "25", "20", "25"}
        For chosen = 0 To 2
            Pick("ComboBox1", chosen)
            For colour = 0 To 5
                Pick(colourLists(chosen), colour)
                Assert.Equal(volts(colour), Shows("U_LED_Text"))
                Assert.Equal(milliamps(colour), Shows("I_LED_Text"))
                Assert.Equal({pictures(chosen, colour)}, ShownPictures())
            Next
        Next
    End Sub

    <Fact>
    Public Sub Standard_GivesResistorAndPowerForOneLed()
        Assert.Empty(Calculate(0, 0, "12", Nothing))
        Assert.Equal({"425  Ω", "0,17  W"}, Results())
        ' A value typed with its unit is not a number.
        Type("V_Zdroj_Text", "12 V")
        Assert.Equal({"Error"}, PressClosingMessages("Standart_Vypocitej"))
    End Sub

    <Fact>
    Public Sub Series_AddsTheLedDropsUp()
        Assert.Empty(Calculate(1, 0, "12", "3"))
        Assert.Equal({"75  Ω", "0,03  W"}, Results())
        ' A decimal point where the Czech format has a comma.
        Type("U_LED_Text", "3.5")
        Assert.Equal({"Error"}, PressClosingMessages("Seriovi_Vypocitej"))
    End Sub

    <Fact>
    Public Sub Parallel_AddsTheLedCurrentsUp()
        Assert.Empty(Calculate(2, 1, "5", "3"))
        Assert.Equal({"51,6666666666667  Ω", "0,186  W"}, Results())
        Type("Pocet_LED_Text", "tři")
        Assert.Equal({"Error"}, PressClosingMessages("Paralelni_Vypocitej"))
    End Sub

    <Fact>
    Public Sub EmptyBoxes_ShowOneErrorEachAndKeepTheEarlierResults()
        Assert.Empty(Calculate(1, 0, "12", "3"))
        Type("V_Zdroj_Text", "")
        Type("Pocet_LED_Text", "")
        Assert.Equal({"Error", "Error"}, PressClosingMessages("Seriovi_Vypocitej"))
        Assert.Equal({"75  Ω", "0,03  W"}, Results())
    End Sub

End Class
