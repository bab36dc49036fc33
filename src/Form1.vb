''' <summary>
''' Works out how many millilitres of nicotine concentrate, PG, VG and up to three flavours go into
''' a bottle of e-liquid, from the concentrate strength, bottle size, target strength, PG/VG ratio
''' and flavour percentages. Calc_Click checks the inputs in a fixed order and stops at the first
''' problem, shown in DefErr or a message box. It then splits the bottle according to whether PG or
''' VG carries the nicotine. The KeyDown/KeyPress pairs share one BKSP flag to filter typed
''' characters, and the two ratio boxes rewrite each other so that they add to 100. RSave_Click and
''' ROpen_Click write and read a recipe as one line of 18 "|"-separated fields in a fixed order.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Fills the base list with the two values Calc_Click accepts and seeds the ratio. Setting
    ''' RatioV to 70 raises RatioV_TextChanged, which writes 30 into RatioP. RatioP_TextChanged then
    ''' writes 70 back, which is unchanged text, so the chain stops. The explicit RatioP = 30 that
    ''' follows is already in place.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Base.Items.Add("PG")
        Base.Items.Add("VG")
        Base.Select()
        RatioV.Text = 70
        RatioP.Text = 30
    End Sub

    ''' <summary>
    ''' Clears the previous results first, so a rejected run leaves no stale numbers beside its
    ''' error; the Fvo labels keep the last names. Validation goes field by field and stops at the
    ''' first failure. Empty boxes are caught by their text. After that, Val reads only leading
    ''' digits, so the range checks see 0 for text that isn't a number.
    ''' </summary>
    Private Sub Calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calc.Click
        Nic.Text = ""
        PG.Text = ""
        VG.Text = ""
        Flavor1.Text = ""
        Flavor2.Text = ""
        Flavor3.Text = ""
        DefErr.Text = ""
        ' Blank flavour names get a default label, written back into the boxes, so the defaults
        ' also show in the results and in saved files.
        If F1.Text = "" Then
            F1.Text = "Flavor 1"
        End If
        If F2.Text = "" Then
            F2.Text = "Flavor 2"
        End If
        If F3.Text = "" Then
            F3.Text = "Flavor 3"
        End If

        If Base.SelectedItem <> "PG" And Base.SelectedItem <> "VG" Then
            DefErr.Text = " Select either PG or VG based nicotine."
            Exit Sub
        End If
        If RawNic.Text = "" Then
            DefErr.Text = "Enter the nicotine value of your nicotine concentrate."
            Exit Sub
        End If
        If BottleSize.Text = "" Then
            DefErr.Text = "Enter a size for the bottle you'd like to make."
            Exit Sub
        End If
        If Strength.Text = "" Then
            DefErr.Text = "Enter a value for the desired nicotine level for your bottle."
            Exit Sub
        End If
        If RatioP.Text = "" Then
            DefErr.Text = "Enter a PG Ratio value."
            Exit Sub

        End If
        If RatioV.Text = "" Then
            DefErr.Text = "Enter a VG Ratio value."
            Exit Sub
        End If
        ' Values from 0 to 1000 inclusive pass. A PG ratio of 150 makes RatioP_TextChanged set VG
        ' to -50, which the VG range check then refuses.
        If Val(Me.RawNic.Text) < 0 Or Val(Me.RawNic.Text) > 1000 Then
            Me.DefErr.Text = "Nicotine Value out of range"
            Exit Sub
        End If
        If Val(Me.RatioP.Text) < 0 Or Val(Me.RatioP.Text) > 1000 Then
            Me.DefErr.Text = "Ratio Value out of range"
            Exit Sub
        End If
        If Val(Me.RatioV.Text) < 0 Or Val(Me.RatioV.Text) > 1000 Then
            Me.DefErr.Text = "Ratio Value out of range"
            Exit Sub
        End If
        Dim Ntb As Double
        Dim Sttb As Double
        Dim BS As Double
        Dim NBTA As Double
        Dim Diff As Double
        Dim TotalRatio As Double
        Dim Remain As Double
        Dim OppoRatio As Double
        Ntb = Val(RawNic.Text)
        Sttb = Val(Strength.Text)
        BS = Val(BottleSize.Text)
        ' Nicotine concentrate needed in mL is target / concentrate strength × bottle. For
        ' example, 3 / 100 × 500 = 15 mL. A concentrate strength of 0 passes the range check, and
        ' Double division by it gives Infinity, which the checks below refuse. A desired strength
        ' of 0 needs no nicotine, even from a concentrate of 0, where 0 / 0 would give NaN.
        NBTA = ((Sttb / Ntb) * BS)
        If Sttb = 0 Then
            NBTA = 0
        End If


        ' With PG-based nicotine, the nicotine uses up part of the PG share, and flavour must fit
        ' in what is left. Example: a 500 mL bottle at 30% PG gives 150; 15 mL of nicotine leaves
        ' Diff 135; 5% flavour is 25, leaving PG 110 and VG 350. Together with the nicotine and
        ' flavour, that totals 500.
        If Base.SelectedItem = "PG" Then

            TotalRatio = ((Val(RatioP.Text) / 100) * BS)
            Diff = TotalRatio - NBTA
            If Diff < 0 Then
                ' Int truncates the figures shown, so 15.6 mL reads as 15.
                MsgBox("With " & RawNic.Text & "mG PG base nicotine, " & Int(NBTA) & " mL is required, which is more than " _
                       & Int(TotalRatio.ToString) & "mL  (" & Int(Val(RatioP.Text)) & "%). " & vbCrLf _
                       & "Some helpful options: " & vbCrLf _
                       & vbTab & "1)  Increase the strength of your base nicotine" & vbCrLf _
                       & vbTab & "2) Use VG based nicotine" & vbCrLf _
                       & vbTab & "3) Increase the PG ratio" & vbCrLf _
                       & vbTab & "4) Reduce the E-Liquid Desired Strength", MsgBoxStyle.OkOnly, "Problem...")
                Exit Sub
            End If
            ' The three flavour percentages are summed and turned into mL of the bottle; they must
            ' come out of the PG left after nicotine.
            Remain = (Val(FL1Per.Text) + Val(FL2Per.Text) + Val(FL3Per.Text))
            Remain = ((Remain / 100) * BS)
            If Remain > Diff Then
                MsgBox("With " + RawNic.Text + "mG PG base nicotine, the amount of the flavoring does not allow the ratio to work." + vbCrLf _
                       + "Some helpful options: " + vbCrLf _
                       + vbTab + "1) Increase the strength of your base nicotine" + vbCrLf _
                       + vbTab + "2) Use PG based nicotine" + vbCrLf _
                       + vbTab + "3) Increase the PG ratio" + vbCrLf _
                       + vbTab + "4) Reduce the E-Liquid Desired Strength" + vbCrLf _
                       + vbTab + "5) Use less flavoring", MsgBoxStyle.OkOnly, "Problem...")
                Exit Sub
            End If
            ' Diff becomes the PG still to add once nicotine and flavour are counted. VG gets its
            ' whole share, since nothing else here is VG.
            Diff = Diff - Remain
            ' n1 gives one decimal, e.g. 2 / 24 × 10 = 0.833 shows as 0.8. The PG, VG and flavour
            ' boxes take the Double's full text.
            Nic.Text = String.Format("{0:n1}", NBTA)
            Fvo1.Text = F1.Text
            Fvo2.Text = F2.Text
            Fvo3.Text = F3.Text
            OppoRatio = BS - TotalRatio
            VG.Text = OppoRatio
            PG.Text = Diff
            Flavor1.Text = ((Val(FL1Per.Text) / 100) * BS)
            Flavor2.Text = ((Val(FL2Per.Text) / 100) * BS)
            Flavor3.Text = ((Val(FL3Per.Text) / 100) * BS)

        End If

        ' With VG-based nicotine, the nicotine sits in the VG share and flavour in the PG share.
        ' Example: 500 mL at 70% VG gives 350; 15 mL of nicotine leaves 335 of VG to add; the PG
        ' share of 150 less 25 mL of flavour gives PG 125. 335 + 15 + 125 + 25 = 500.
        If Base.SelectedItem = "VG" Then
            TotalRatio = ((Val(RatioV.Text) / 100) * BS)
            Diff = TotalRatio - NBTA
            If Diff < 0 Then
                MsgBox("With " & RawNic.Text & "mG VG base nicotine, " & Int(NBTA) & " mL is required, which is more than " _
                       & Int(TotalRatio.ToString) & "mL  (" & Int(Val(RatioV.Text)) & "%)." & vbCrLf _
                       & "Some helpful options: " & vbCrLf _
                       & vbTab & "1) Increase the strength of your base nicotine" & vbCrLf _
                       & vbTab & "2) Use PG based nicotine" & vbCrLf _
                       & vbTab & "3) Increase the VG ratio" & vbCrLf _
                       & vbTab & "4) Reduce the E-Liquid Desired Strength", MsgBoxStyle.OkOnly, "Problem...")
                Exit Sub
            End If

            Remain = (Val(FL1Per.Text) + Val(FL2Per.Text) + Val(FL3Per.Text))
            Remain = Remain / 100 * BS
            ' Flavour comes out of the PG share, so it must fit in it.
            If Remain > BS - TotalRatio Then
                MsgBox("With " + RawNic.Text + "mG VG base nicotine, the amount of the flavoring does not allow the ratio to work." + vbCrLf _
                       + "Some helpful options: " + vbCrLf _
                       + vbTab + "1) Increase the PG ratio" + vbCrLf _
                       + vbTab + "2) Use less flavoring", MsgBoxStyle.OkOnly, "Problem...")
                Exit Sub
            End If
            Nic.Text = String.Format("{0:n1}", NBTA)
            Fvo1.Text = F1.Text
            Fvo2.Text = F2.Text
            Fvo3.Text = F3.Text
            OppoRatio = BS - TotalRatio
            VG.Text = Diff
            Flavor1.Text = ((Val(FL1Per.Text) / 100) * BS)
            Flavor2.Text = ((Val(FL2Per.Text) / 100) * BS)
            Flavor3.Text = ((Val(FL3Per.Text) / 100) * BS)
            ' PG is computed from the flavour boxes just written, so it must come after them.
            PG.Text = OppoRatio - (Val(Flavor1.Text) + Val(Flavor2.Text) + Val(Flavor3.Text))
        End If
    End Sub

    ''' <summary>
    ''' RatioV and RatioP rewrite each other to add to 100. Typing 65 here sets RatioP to 35, whose
    ''' handler writes 65 back unchanged, and the loop ends. Non-numeric text reads as 0 via Val, so
    ''' RatioP becomes 100 and RatioV is then rewritten to 0.
    ''' </summary>
    Private Sub RatioV_TextChanged(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles RatioV.TextChanged
        RatioP.Text = 100 - Val(RatioV.Text)
    End Sub

    ''' <summary>
    ''' Shared by every KeyDown/KeyPress pair below. KeyDown fires before KeyPress for the same key,
    ''' so the flag tells the following KeyPress whether that key was Backspace. One field serves
    ''' all boxes because each key's two events arrive in turn at the focused box.
    ''' </summary>
    Dim BKSP As Boolean
    Private Sub RawNic_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RawNic.KeyDown
        If e.KeyCode = Keys.Back Then
            BKSP = True
        Else
            BKSP = False
        End If
    End Sub

    ''' <summary>
    ''' Lets Backspace through and drops any other character that isn't a digit, so RawNic holds
    ''' whole numbers. Keys such as Delete and the arrows raise no KeyPress and are unaffected.
    ''' </summary>
    Private Sub RawNic_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RawNic.KeyPress
        If Not (BKSP) Then
            Dim AllowableChars As String
            AllowableChars = "0123456789"
            If AllowableChars.IndexOf(e.KeyChar) = -1 Then
                ' chracter is not in allowableChars, so ignore it. 
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same Backspace flag as RawNic_KeyDown.
    ''' </summary>
    Private Sub Strength_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Strength.KeyDown
        If e.KeyCode = Keys.Back Then
            BKSP = True
        Else
            BKSP = False
        End If
    End Sub

    ''' <summary>
    ''' Same digit-only filter; the desired strength takes whole numbers.
    ''' </summary>
    Private Sub Strength_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Strength.KeyPress
        If Not (BKSP) Then
            Dim AllowableChars As String
            AllowableChars = "0123456789"
            If AllowableChars.IndexOf(e.KeyChar) = -1 Then
                ' chracter is not in allowableChars, so ignore it. 
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same Backspace flag as RawNic_KeyDown.
    ''' </summary>
    Private Sub BottleSize_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BottleSize.KeyDown
        If e.KeyCode = Keys.Back Then
            BKSP = True
        Else
            BKSP = False
        End If
    End Sub

    ''' <summary>
    ''' Same digit-only filter; the bottle size is whole millilitres.
    ''' </summary>
    Private Sub BottleSize_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BottleSize.KeyPress
        If Not (BKSP) Then
            Dim AllowableChars As String
            AllowableChars = "0123456789"
            If AllowableChars.IndexOf(e.KeyChar) = -1 Then
                ' chracter is not in allowableChars, so ignore it. 
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirror of RatioV_TextChanged. Clearing this box gives Val 0, so RatioV becomes 100 and its
    ''' handler rewrites RatioP to 0.
    ''' </summary>
    Private Sub RatioP_TextChanged(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
                                   Handles RatioP.TextChanged
        RatioV.Text = 100 - Val(RatioP.Text)
    End Sub

    ''' <summary>
    ''' Same Backspace flag as RawNic_KeyDown.
    ''' </summary>
    Private Sub RatioP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RatioP.KeyDown
        If e.KeyCode = Keys.Back Then
            BKSP = True
        Else
            BKSP = False
        End If
    End Sub

    ''' <summary>
    ''' Same digit-only filter for the PG ratio.
    ''' </summary>
    Private Sub RatioP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RatioP.KeyPress
        If Not (BKSP) Then
            Dim AllowableChars As String
            AllowableChars = "0123456789"
            If AllowableChars.IndexOf(e.KeyChar) = -1 Then
                ' chracter is not in allowableChars, so ignore it. 
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same Backspace flag as RawNic_KeyDown.
    ''' </summary>
    Private Sub FL1Per_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FL1Per.KeyDown
        If e.KeyCode = Keys.Back Then
            BKSP = True
        Else
            BKSP = False
        End If
    End Sub

    ''' <summary>
    ''' Flavour percentages also accept '.', so 2.5 can be typed. Val stops at a second '.', so
    ''' 1.2.3 counts as 1.2.
    ''' </summary>
    Private Sub FL1Per_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FL1Per.KeyPress
        If Not (BKSP) Then
            Dim AllowableChars As String
            AllowableChars = "0123456789."
            If AllowableChars.IndexOf(e.KeyChar) = -1 Then
                ' chracter is not in allowableChars, so ignore it. 
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same Backspace flag as RawNic_KeyDown.
    ''' </summary>
    Private Sub FL2Per_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FL2Per.KeyDown
        If e.KeyCode = Keys.Back Then
            BKSP = True
        Else
            BKSP = False
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-point filter as FL1Per.
    ''' </summary>
    Private Sub FL2Per_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FL2Per.KeyPress
        If Not (BKSP) Then
            Dim AllowableChars As String
            AllowableChars = "0123456789."
            If AllowableChars.IndexOf(e.KeyChar) = -1 Then
                ' chracter is not in allowableChars, so ignore it. 
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same Backspace flag as RawNic_KeyDown.
    ''' </summary>
    Private Sub FL3Per_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FL3Per.KeyDown
        If e.KeyCode = Keys.Back Then
            BKSP = True
        Else
            BKSP = False
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-point filter as FL1Per.
    ''' </summary>
    Private Sub FL3Per_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FL3Per.KeyPress
        If Not (BKSP) Then
            Dim AllowableChars As String
            AllowableChars = "0123456789."
            If AllowableChars.IndexOf(e.KeyChar) = -1 Then
                ' chracter is not in allowableChars, so ignore it. 
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the recipe line in RichTextBox1 before asking for a path, so cancelling the dialog
    ''' leaves the text built but unsaved. Both the inputs and the result boxes are stored as they
    ''' stand, whether or not Calc_Click last succeeded.
    ''' </summary>
    Private Sub RSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RSave.Click

        Dim S As New SaveFileDialog()
        RichTextBox1.Text = ""
        ' There are 18 fields, always in this order, and ROpen_Click reads them back by position.
        ' A "|" typed into a flavour name is left out, as it would split that field in two and
        ' shift every later one.
        RichTextBox1.Text = Base.SelectedItem & "|" _
                & RawNic.Text & "|" _
                & BottleSize.Text & "|" _
                & Strength.Text & "|" _
                & RatioP.Text & "|" _
                & RatioV.Text & "|" _
                & F1.Text.Replace("|", "") & "|" _
                & FL1Per.Text & "|" _
                & F2.Text.Replace("|", "") & "|" _
                & FL2Per.Text & "|" _
                & F3.Text.Replace("|", "") & "|" _
                & FL3Per.Text & "|" _
                & Nic.Text & "|" _
                & PG.Text & "|" _
                & VG.Text & "|" _
                & Flavor1.Text & "|" _
                & Flavor2.Text & "|" _
                & Flavor3.Text
        ' The filter pairs a label with a pattern; with a single pair, FilterIndex 1 is the only
        ' choice.
        S.Filter = "ngr Files (*.ngr*)|*.ngr"
        S.FilterIndex = 1
        S.RestoreDirectory = True
        If S.ShowDialog() = DialogResult.OK Then
            ' False overwrites an existing file rather than appending to it.
            My.Computer.FileSystem.WriteAllText(S.FileName, RichTextBox1.Text, False)
        End If

    End Sub

    ''' <summary>
    ''' Reads a file in the layout RSave_Click writes; cancelling the dialog leaves the form
    ''' untouched.
    ''' </summary>
    Private Sub ROpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ROpen.Click
        Dim R As New OpenFileDialog()
        R.Filter = "ngr Files (*.ngr*)|*.ngr"
        R.FilterIndex = 1
        R.RestoreDirectory = True
        R.CheckFileExists = True
        R.DefaultExt = "ngr"
        R.Multiselect = False
        If R.ShowDialog() = DialogResult.OK Then
            RichTextBox1.Text = My.Computer.FileSystem.ReadAllText(R.FileName)

        Else
            Exit Sub
        End If
        ' Splits on "|" one character at a time. Prop collects characters, and on a "|" the pipe
        ' is dropped by keeping the first IndexLength - 1 characters. This works because
        ' IndexLength and Prop are reset together. "PG|100|" gives Text(0) = "PG" and Text(1) =
        ' "100".
        Dim Prop As String
        Prop = ""
        Dim IndexLength As Integer
        IndexLength = 0
        Dim ArrayCounter As Integer
        ArrayCounter = 0
        Dim ConstrCounter As Integer
        Dim Text() As String
        ReDim Text(17)
        ' Mid is 1-based, so the loop runs from 1 to the length. More than 17 separators would
        ' index past the 18 slots and throw.
        For ConstrCounter = 1 To Len(RichTextBox1.Text)
            Prop = Prop + Mid(RichTextBox1.Text, ConstrCounter, 1)
            IndexLength = IndexLength + 1
            If Mid(RichTextBox1.Text, ConstrCounter, 1) = "|" Then
                Prop = Strings.Left(Prop, IndexLength - 1)
                Text(ArrayCounter) = Prop
                ArrayCounter = ArrayCounter + 1
                IndexLength = 0
                Prop = ""
            End If
        Next
        ' The last field has no trailing "|", so it stays in Prop and is stored here. It lands in
        ' slot 17 whatever number of fields came before it.
        Text(17) = Prop
        Base.SelectedItem = Text(0)
        RawNic.Text = Text(1)
        BottleSize.Text = Text(2)
        Strength.Text = Text(3)
        ' Setting RatioP fires its handler, which overwrites RatioV. The saved RatioV is then set,
        ' and its handler resets RatioP to 100 minus it, so a file whose ratios add to 100 comes
        ' back as saved.
        RatioP.Text = Text(4)
        RatioV.Text = Text(5)
        F1.Text = Text(6)
        FL1Per.Text = Text(7)
        F2.Text = Text(8)
        FL2Per.Text = Text(9)
        F3.Text = Text(10)
        FL3Per.Text = Text(11)
        Nic.Text = Text(12)
        PG.Text = Text(13)
        VG.Text = Text(14)
        Flavor1.Text = Text(15)
        Flavor2.Text = Text(16)
        Flavor3.Text = Text(17)
        ' The flavour name labels are not stored on their own, so they are rebuilt from the loaded
        ' names.
        Fvo1.Text = F1.Text
        Fvo2.Text = F2.Text
        Fvo3.Text = F3.Text
    End Sub

End Class
