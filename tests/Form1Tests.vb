<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test drives a real, shown Form1 through its own handlers, as a user would.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts from a freshly
    ''' constructed Form1 that Dispose later releases.
    ''' </summary>
    Private ReadOnly Form As New Form1()
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, and it keeps ticking inside a modal dialog's
    ''' message loop. That is how the tests reach a dialog while PerformClick is still blocked on
    ''' it.
    ''' </summary>
    Private ReadOnly Waiter As New Timer With {.Interval = 100}
    ''' <summary>
    ''' Set by Answer before the click that opens the dialog, and called at most once per Answer.
    ''' </summary>
    Private Reply As Action(Of Form)

    Public Sub New()
        ' Showing the form raises its Load event, so tests see whatever state Load sets up. Form1
        ' itself is modeless, so the Modal search never picks it.
        Form.Show()
        AddHandler Waiter.Tick, Sub()
                                    Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                    If dialog IsNot Nothing Then
                                        ' The timer is stopped before Reply runs, so a dialog that
                                        ' stays open across the next tick is not answered twice.
                                        Waiter.Stop()
                                        Reply(dialog)
                                    End If
                                End Sub
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Waiter.Dispose()
        Form.Dispose()
    End Sub

    ' Answers the next modal window (a message box or a file dialog) once it is open.
    Private Sub Answer(handler As Action(Of Form))
        ' This must be called before the click that opens the dialog, because PerformClick does
        ' not return until that dialog closes.
        Reply = handler
        Waiter.Start()
    End Sub

    Private Sub AnswerFileDialog(path As String)
        Answer(Sub(dialog)
                   ' The path goes into the dialog's only editable (DropDown-style) combo box, and
                   ' then the accept button confirms it.
                   dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   dialog.AcceptButton.PerformClick()
               End Sub)
    End Sub

    Private Function Outputs() As String()
        ' The order is nicotine, PG, VG, then flavours 1 to 3, which matches the expected arrays
        ' in the tests.
        Return {Form.Nic.Text, Form.PG.Text, Form.VG.Text, Form.Flavor1.Text, Form.Flavor2.Text, Form.Flavor3.Text}
    End Function

    ' Raises the key events through the box itself and tells whether the character got through.
    Private Shared Function Takes(box As TextBox, key As Keys, character As Char) As Boolean
        Dim press As New KeyPressEventArgs(character)
        ' Both methods are protected, so they are reached by reflection. They are raised in
        ' keystroke order, so a KeyDown handler can decide what KeyPress does. The character got
        ' through when no handler set Handled.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {New KeyEventArgs(key)})
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {press})
        Return Not press.Handled
    End Function

    <Fact>
    Public Sub LoadOffersBothBasesAndTheDefaultRatio()
        Assert.Equal({"PG", "VG"}, Form.Base.Items.Cast(Of String)())
        Assert.Equal("30", Form.RatioP.Text)
        Assert.Equal("70", Form.RatioV.Text)
    End Sub

    <Fact>
    Public Sub CalculateWithPGNicotineTakesNicotineAndFlavourFromThePGShare()
        Form.Base.SelectedItem = "PG"
        Form.F1.Text = "Mint"
        Form.FL1Per.Text = "10"
        Form.Calc.PerformClick()
        ' These outputs sum to 500. The 30% PG share of 150, less 15 of nicotine and 50 of
        ' flavour, leaves 85, while VG keeps its whole 350.
        Assert.Equal({"15.0", "85", "350", "50", "0", "0"}, Outputs())
        Assert.Equal("Mint", Form.Fvo1.Text)
    End Sub

    <Fact>
    Public Sub CalculateWithVGNicotineTakesNicotineFromTheVGShare()
        Form.Base.SelectedItem = "VG"
        Form.RawNic.Text = "48"
        Form.BottleSize.Text = "30"
        Form.Strength.Text = "6"
        Form.RatioP.Text = "40"
        Form.FL1Per.Text = "5"
        Form.FL2Per.Text = "2.5"
        Form.FL3Per.Text = "1"
        Form.F2.Text = ""
        Form.Calc.PerformClick()
        ' For 30 at 6 from 48, nicotine is 30*6/48 = 3.75, shown as 3.8. Flavours are 1.5, 0.75
        ' and 0.3. PG is 12-2.55 = 9.45, and VG is 18-3.75 = 14.25, so the unrounded nicotine is
        ' the one subtracted.
        Assert.Equal({"3.8", "9.45", "14.25", "1.5", "0.75", "0.3"}, Outputs())
        ' A blank flavour name is filled in with its default by the calculation, which also copies
        ' it to the Fvo label.
        Assert.Equal("Flavor 2", Form.F2.Text)
        Assert.Equal("Flavor 2", Form.Fvo2.Text)
    End Sub

    <Fact>
    Public Sub CalculateRefusesMissingOrImpossibleInputAndLeavesNoResult()
        ' A refusal shows its message in DefErr; a mix that cannot be made opens a modal message box.
        Dim cases As New List(Of (Message As String, Breaks As Action)) From {
            (" Select either PG or VG based nicotine.", Sub() Form.Base.SelectedIndex = -1),
            ("Enter a value for the desired nicotine level for your bottle.", Sub() Form.Strength.Text = ""),
            ("Nicotine Value out of range", Sub() Form.RawNic.Text = "1001"),
            ("Problem...", Sub() Form.RawNic.Text = "1"),
            ("Problem...", Sub() Form.FL1Per.Text = "30"),
            ("Problem...", Sub()
                               Form.Base.SelectedItem = "VG"
                               Form.RawNic.Text = "1"
                           End Sub),
            ("Problem...", Sub()
                               Form.Base.SelectedItem = "VG"
                               ' With the 500 total from the PG case, 31% of flavour needs 155
                               ' from a PG share of only 150.
                               Form.FL1Per.Text = "31"
                           End Sub)}
        For Each refusal In cases
            ' Each case starts from a good result, which the refusal must clear.
            Form.Base.SelectedItem = "PG"
            Form.RawNic.Text = "100"
            Form.Strength.Text = "3"
            Form.FL1Per.Text = "0"
            Form.Calc.PerformClick()
            Assert.Equal("15.0", Form.Nic.Text)
            refusal.Breaks()
            Dim shown = ""
            Answer(Sub(box)
                       shown = box.Text
                       box.Close()
                   End Sub)
            Form.Calc.PerformClick()
            ' The timer is stopped here for refusals that open no dialog, so the pending reply
            ' cannot answer a later one.
            Waiter.Stop()
            ' Only one of DefErr and the box text is expected to be non-empty, so joining them
            ' compares whichever message appeared.
            Assert.Equal(refusal.Message, Form.DefErr.Text & shown)
            Assert.Equal({"", "", "", "", "", ""}, Outputs())
        Next
    End Sub

    <Fact>
    Public Sub RatioBoxesMirrorEachOtherToAHundred()
        Form.RatioP.Text = "45"
        Assert.Equal("55", Form.RatioV.Text)
        Form.RatioV.Text = "80"
        Assert.Equal("20", Form.RatioP.Text)
    End Sub

    <Fact>
    Public Sub NumberBoxesTakeDigitsOnlyAndFlavourPercentagesAlsoAPoint()
        For Each box In {Form.RawNic, Form.Strength, Form.BottleSize, Form.RatioP, Form.FL1Per, Form.FL2Per, Form.FL3Per}
            Assert.True(Takes(box, Keys.D7, "7"c), box.Name)
            Assert.False(Takes(box, Keys.A, "a"c), box.Name)
            ' A point must be accepted exactly when the box name starts with FL.
            Assert.True(Takes(box, Keys.OemPeriod, "."c) = box.Name.StartsWith("FL"), box.Name)
            ' Backspace, character 8, must get through in every box, or typed values could not be
            ' edited.
            Assert.True(Takes(box, Keys.Back, ChrW(8)), box.Name)
        Next
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheRecipeAndOpenReadsItBack()
        ' A random name in the temp folder keeps runs from clashing, and Finally deletes the file.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".ngr")
        Form.Base.SelectedItem = "VG"
        Form.RawNic.Text = "48"
        Form.BottleSize.Text = "30"
        Form.Strength.Text = "6"
        Form.RatioP.Text = "40"
        Form.F1.Text = "Mint"
        Form.FL1Per.Text = "5"
        Form.F2.Text = "Lime"
        Form.FL2Per.Text = "2.5"
        Form.F3.Text = "Rose"
        Form.FL3Per.Text = "1"
        Dim values = {"3.8", "9.45", "14.25", "1.5", "0.75", "0.3"}
        Dim outputs = {Form.Nic, Form.PG, Form.VG, Form.Flavor1, Form.Flavor2, Form.Flavor3}
        ' The outputs are set directly rather than calculated, so the save writes exactly these
        ' strings.
        For i = 0 To 5
            outputs(i).Text = values(i)
        Next
        ' The record has 18 pipe-separated fields: the inputs (with VG ratio 60 mirrored from 40),
        ' the flavour names and percentages, then the six outputs.
        Dim recipe = "VG|48|30|6|40|60|Mint|5|Lime|2.5|Rose|1|3.8|9.45|14.25|1.5|0.75|0.3"
        Try
            AnswerFileDialog(path)
            Form.RSave.PerformClick()
            Assert.Equal(recipe, IO.File.ReadAllText(path))

            ' A second, fresh form shows that the values come from the file and not from state
            ' left on the first form.
            Using opened As New Form1()
                opened.Show()
                AnswerFileDialog(path)
                opened.ROpen.PerformClick()
                Assert.Equal(recipe.Split("|"c), {opened.Base.SelectedItem, opened.RawNic.Text, opened.BottleSize.Text, opened.Strength.Text,
                             opened.RatioP.Text, opened.RatioV.Text, opened.F1.Text, opened.FL1Per.Text, opened.F2.Text, opened.FL2Per.Text,
                             opened.F3.Text, opened.FL3Per.Text, opened.Nic.Text, opened.PG.Text, opened.VG.Text,
                             opened.Flavor1.Text, opened.Flavor2.Text, opened.Flavor3.Text})
                Assert.Equal({"Mint", "Lime", "Rose"}, {opened.Fvo1.Text, opened.Fvo2.Text, opened.Fvo3.Text})
            End Using
        Finally
            IO.File.Delete(path)
        End Try
    End Sub
End Class
