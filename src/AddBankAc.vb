Partial Public Class AddBankAc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the four dataset tables the form works with, then starts a fresh Sdnwqi row so the
    ''' form opens on a blank entry. Button2_Click later writes Sdnwqi, VCFS and GPT1257jwpsen back
    ''' through these same adapters. BOCD is only filled here and is not written by this form.
    ''' </summary>
    Private Sub AddBankAc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fill loads the adapter's query result into the matching dataset table, and the next
        ' three lines do the same for the other tables. They run before AddNew, so the new Sdnwqi
        ' row is added to an already loaded table.
        Me.SdnwqiTableAdapter.Fill(Me.BVFngDataSet.Sdnwqi)
        Me.BOCDTableAdapter.Fill(Me.BVFngDataSet.BOCD)
        Me.VCFSTableAdapter.Fill(Me.BVFngDataSet.VCFS)
        Me.GPT1257jwpsenTableAdapter.Fill(Me.BVFngDataSet.GPT1257jwpsen)
        ' AddNew appends an empty row and makes it the current item of the binding source. The
        ' click handler calls it again after each successful save, so a blank Sdnwqi row is
        ' pending after load and after every save.
        SdnwqiBindingSource.AddNew()
    End Sub

    ''' <summary>
    ''' Saves one set of bank details. It checks the inputs in nested steps and saves length-based
    ''' numbers to GPT1257jwpsen first. It then splits the name, PIN and account password into
    ''' single-character boxes and turns each character into a VCFS row through a lookup on
    ''' ComboBox4 or ComboBox1. Finally it commits VCFS and Sdnwqi, starts a new Sdnwqi row, clears
    ''' the inputs and confirms. A failed check shows a message and returns before any database
    ''' write.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' TextBox30 must be non-empty, otherwise control jumps to the outermost Else. The copy
        ' into EfbwefTextBox happens as soon as this check passes, even if a later check fails and
        ' nothing is saved.
        If (TextBox30.Text = "") = False Then
            EfbwefTextBox.Text = TextBox30.Text


            ' TextBox71 must repeat the password in txtP exactly. A mismatch goes to the matching
            ' Else and only shows a message.
            If (TextBox71.Text = txtP.Text) = True Then

                ' The profile password in TextBox72 must equal its repeat in TextBox27. Only when
                ' both pairs match does the handler go on to write anything.
                If (TextBox72.Text = TextBox27.Text) Then

                    ' An empty PIN is replaced by a fixed four-character default, and
                    ' Logefg5egTextBox is set to "None". A PIN the user typed leaves
                    ' Logefg5egTextBox as it was.
                    If (TextBox73.Text = "") Then
                        TextBox73.Text = "9475"
                        Logefg5egTextBox.Text = "None"

                    End If
                    ' This runs after the default is applied, so an empty PIN always passes. A
                    ' typed PIN of 1 to 3 characters stops here, before any database write. The
                    ' four-character minimum is what lets TextBox11 to TextBox14 be filled from
                    ' the PIN below without an index error.
                    If TextBox73.TextLength < 4 Then
                        MsgBox("PIN should be at least 4 characters")
                        Exit Sub
                    End If
                    Dim hitfg As Integer
                    Dim joined As String
                    Dim encodedName As String
                    Dim currentChar As String
                    Dim encodedProfilePassword As String
                    Dim passwordMap As String
                    Dim mappedPasswordChar As String
                    ' These counters are Doubles. The countdowns below only compare them with 0
                    ' and subtract 1, which stays exact for any text length.
                    Dim nameLeft As Double
                    Dim passwordLeft As Double
                    Dim profilePasswordLength As Double

                    ' The three text lengths feed the products written just below. nameLeft and
                    ' passwordLeft are reused later as countdowns, and passwordLeft is reset to
                    ' the full length before that second use.
                    nameLeft = txtName.TextLength
                    passwordLeft = txtP.TextLength
                    profilePasswordLength = TextBox72.TextLength
                    ' Each length is multiplied by a fixed factor and the product is shown as
                    ' text. A 5-character name gives 5 * 513 = 2565, an 8-character password gives
                    ' 8 * 817 = 6536, and a 6-character profile password gives 6 * 916 = 5496.
                    En6gepTextBox.Text = nameLeft * 513
                    DbjfbjdsfTextBox.Text = passwordLeft * 817
                    CsacoTextBox.Text = profilePasswordLength * 916

                    ' Validate pushes pending control values into their bindings, EndEdit commits
                    ' the current GPT1257jwpsen item, and Update writes that table. This comes
                    ' before all the character work. So if a later Parse, conversion or index step
                    ' throws, GPT1257jwpsen is already saved while VCFS and Sdnwqi are not.
                    Me.Validate()
                    Me.GPT1257jwpsenBindingSource.EndEdit()

                    Me.GPT1257jwpsenTableAdapter.Update(Me.BVFngDataSet.GPT1257jwpsen)
                    Dim acLen As Integer
                    Dim pos As Integer
                    Dim number As Integer
                    Dim scaledNumber As Integer
                    Dim ew As Integer
                    Dim rt As Integer
                    Dim yu As Integer
                    Dim kl As Integer
                    Dim gy As Integer
                    Dim pr As Integer
                    Dim py As Integer
                    Dim oi As Integer
                    Dim ki As Integer
                    Dim tr As Integer
                    Dim nu As Integer
                    Dim wep As Integer
                    Dim wem As Integer
                    Dim wec As Integer
                    Dim erd As Integer
                    Dim pip As Integer
                    Dim qd As Integer
                    Dim wekg As Integer
                    Dim mnb As Integer
                    Dim m As Integer
                    Dim nojk As Integer
                    Dim dydh As Integer
                    Dim djduh As Integer
                    Dim htu As Integer
                    Dim pyr As Integer
                    Dim zut As Integer
                    Dim lokn As Integer
                    Dim eull As Integer
                    Dim ptot As Integer
                    Dim bery As Integer


                    ' Integer.Parse throws FormatException on empty or non-integer text, and this
                    ' runs after the GPT1257jwpsen update. userId is a factor in every Bqetbdf
                    ' value written below.
                    Dim userId As Integer = Integer.Parse(Dhek78bnIDTextBox.Text)
                    ' Clears the name and password character boxes so characters from an earlier
                    ' save cannot remain. The record blocks below decide whether to add a VCFS row
                    ' by testing these boxes for empty text, so stale text would add rows for
                    ' characters that are not in the current input. TextBox11 to TextBox14 are not
                    ' in this list because they are overwritten from the PIN every time.
                    For Each box As TextBox In {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10,
                                                TextBox51, TextBox52, TextBox53, TextBox54, TextBox55, TextBox56, TextBox57, TextBox58, TextBox59, TextBox60,
                                                TextBox61, TextBox62, TextBox63, TextBox64, TextBox65, TextBox66, TextBox67, TextBox68, TextBox69, TextBox70}
                        box.Text = ""
                    Next
                    ''genralisation to 10
                    If nameLeft <> 0 Then
                        ' Copies up to the first ten name characters into TextBox1 to TextBox10.
                        ' After k copies, nameLeft equals the length minus k, so Chars(k) is only
                        ' read when the name has more than k characters. A 4-character name "abcd"
                        ' fills TextBox1 to TextBox4 and leaves TextBox5 to TextBox10 empty.
                        TextBox1.Text = txtName.Text.Chars(0)
                        nameLeft = nameLeft - 1
                    End If

                    If nameLeft <> 0 Then
                        TextBox2.Text = txtName.Text.Chars(1)
                        nameLeft = nameLeft - 1
                    End If

                    If nameLeft <> 0 Then
                        TextBox3.Text = txtName.Text.Chars(2)
                        nameLeft = nameLeft - 1
                    End If

                    If nameLeft <> 0 Then
                        TextBox4.Text = txtName.Text.Chars(3)
                        nameLeft = nameLeft - 1
                    End If

                    If nameLeft <> 0 Then
                        TextBox5.Text = txtName.Text.Chars(4)
                        nameLeft = nameLeft - 1
                    End If

                    If nameLeft <> 0 Then
                        TextBox6.Text = txtName.Text.Chars(5)
                        nameLeft = nameLeft - 1
                    End If

                    If nameLeft <> 0 Then
                        TextBox7.Text = txtName.Text.Chars(6)
                        nameLeft = nameLeft - 1
                    End If

                    If nameLeft <> 0 Then
                        TextBox8.Text = txtName.Text.Chars(7)
                        nameLeft = nameLeft - 1
                    End If

                    If nameLeft <> 0 Then
                        TextBox9.Text = txtName.Text.Chars(8)
                        nameLeft = nameLeft - 1
                    End If

                    If nameLeft <> 0 Then
                        ' This is the last name slot. An 11-character name ends here with nameLeft
                        ' still 1, and that last character gets no box and no VCFS row.
                        TextBox10.Text = txtName.Text.Chars(9)
                        nameLeft = nameLeft - 1
                    End If


                    ''genralisation
                    TextBox11.Text = TextBox73.Text.Chars(0)
                    ' The PIN's first four characters go into TextBox11 to TextBox14, and the
                    ' length check above guarantees that index 3 exists. For PIN "123456" the
                    ' boxes get 1, 2, 3 and 4, and the remaining two characters are not used.
                    TextBox12.Text = TextBox73.Text.Chars(1)
                    TextBox13.Text = TextBox73.Text.Chars(2)
                    TextBox14.Text = TextBox73.Text.Chars(3)

                    ''genralisation to 20 of bank a/c
                    '' password
                    passwordLeft = txtP.TextLength

                    ' The same countdown copies the account password, up to twenty characters,
                    ' into TextBox51 to TextBox70. A 12-character password fills TextBox51 to
                    ' TextBox62. TextBox63 to TextBox70 stay empty from the clearing loop, so no
                    ' rows are made for them.
                    If passwordLeft <> 0 Then
                        TextBox51.Text = txtP.Text.Chars(0)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox52.Text = txtP.Text.Chars(1)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox53.Text = txtP.Text.Chars(2)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox54.Text = txtP.Text.Chars(3)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox55.Text = txtP.Text.Chars(4)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox56.Text = txtP.Text.Chars(5)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox57.Text = txtP.Text.Chars(6)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox58.Text = txtP.Text.Chars(7)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox59.Text = txtP.Text.Chars(8)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox60.Text = txtP.Text.Chars(9)
                        passwordLeft = passwordLeft - 1
                    End If

                    ''next 10 p

                    If passwordLeft <> 0 Then
                        ' Characters 11 to 20 of the password continue into TextBox61 onward.
                        ' Anything past the twentieth character is not copied and produces no row.
                        TextBox61.Text = txtP.Text.Chars(10)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox62.Text = txtP.Text.Chars(11)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox63.Text = txtP.Text.Chars(12)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox64.Text = txtP.Text.Chars(13)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox65.Text = txtP.Text.Chars(14)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox66.Text = txtP.Text.Chars(15)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox67.Text = txtP.Text.Chars(16)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox68.Text = txtP.Text.Chars(17)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox69.Text = txtP.Text.Chars(18)
                        passwordLeft = passwordLeft - 1
                    End If

                    If passwordLeft <> 0 Then
                        TextBox70.Text = txtP.Text.Chars(19)
                        passwordLeft = passwordLeft - 1
                    End If

                    ''' genelisation of billwise tap
                    ew = 1
                    rt = 1
                    yu = 1
                    kl = 1
                    gy = 1
                    pr = 1
                    py = 1
                    oi = 1
                    ki = 1
                    tr = 1
                    nu = 1
                    wep = 1
                    wem = 1
                    wec = 1
                    erd = 1
                    pip = 1
                    qd = 1
                    wekg = 1
                    mnb = 1
                    m = 1
                    nojk = 1
                    dydh = 1
                    djduh = 1
                    htu = 1
                    pyr = 1
                    zut = 1
                    lokn = 1
                    eull = 1
                    ptot = 1
                    bery = 1


                    If IsNumeric(TextBox1.Text) Then
                        ew = Integer.Parse(TextBox1.Text)

                    End If

                    If IsNumeric(TextBox2.Text) Then
                        rt = Integer.Parse(TextBox2.Text)

                    End If

                    If IsNumeric(TextBox3.Text) Then
                        yu = Integer.Parse(TextBox3.Text)

                    End If

                    If IsNumeric(TextBox4.Text) Then
                        kl = Integer.Parse(TextBox4.Text)

                    End If

                    If IsNumeric(TextBox5.Text) Then
                        gy = Integer.Parse(TextBox5.Text)

                    End If

                    If IsNumeric(TextBox6.Text) Then
                        pr = Integer.Parse(TextBox6.Text)

                    End If

                    If IsNumeric(TextBox7.Text) Then
                        py = Integer.Parse(TextBox7.Text)

                    End If

                    If IsNumeric(TextBox8.Text) Then
                        oi = Integer.Parse(TextBox8.Text)

                    End If

                    If IsNumeric(TextBox9.Text) Then
                        ki = Integer.Parse(TextBox9.Text)

                    End If

                    If IsNumeric(TextBox10.Text) Then
                        tr = Integer.Parse(TextBox10.Text)

                    End If

                    '' next 10
                    If IsNumeric(TextBox11.Text) Then
                        nu = Integer.Parse(TextBox11.Text)

                    End If

                    If IsNumeric(TextBox12.Text) Then
                        wep = Integer.Parse(TextBox12.Text)

                    End If
                    If IsNumeric(TextBox13.Text) Then
                        wem = Integer.Parse(TextBox13.Text)

                    End If

                    If IsNumeric(TextBox14.Text) Then
                        wec = Integer.Parse(TextBox14.Text)

                    End If

                    If IsNumeric(TextBox15.Text) Then
                        erd = Integer.Parse(TextBox15.Text)

                    End If

                    If IsNumeric(TextBox16.Text) Then
                        pip = Integer.Parse(TextBox16.Text)

                    End If

                    If IsNumeric(TextBox17.Text) Then
                        qd = Integer.Parse(TextBox17.Text)

                    End If

                    If IsNumeric(TextBox18.Text) Then
                        wekg = Integer.Parse(TextBox18.Text)

                    End If

                    If IsNumeric(TextBox19.Text) Then
                        mnb = Integer.Parse(TextBox19.Text)

                    End If

                    If IsNumeric(TextBox20.Text) Then
                        m = Integer.Parse(TextBox20.Text)

                    End If

                    '' next 10
                    If IsNumeric(TextBox21.Text) Then
                        nojk = Integer.Parse(TextBox21.Text)

                    End If

                    If IsNumeric(TextBox22.Text) Then
                        dydh = Integer.Parse(TextBox22.Text)

                    End If

                    If IsNumeric(TextBox23.Text) Then
                        djduh = Integer.Parse(TextBox23.Text)

                    End If

                    If IsNumeric(TextBox24.Text) Then
                        htu = Integer.Parse(TextBox24.Text)

                    End If

                    If IsNumeric(TextBox25.Text) Then
                        pyr = Integer.Parse(TextBox25.Text)

                    End If

                    If IsNumeric(TextBox26.Text) Then

                        zut = Integer.Parse(TextBox26.Text)

                    End If


                    ' hitfg comes from HitfgTextBox and, together with userId, scales every
                    ' Bqetbdf value below. Non-integer text throws FormatException here, after the
                    ' GPT1257jwpsen save has already happened.
                    hitfg = Integer.Parse(HitfgTextBox.Text)
                    joined = ""
                    encodedName = ""

                    '' account holder name
                    '' for bank 1
                    Dim g As String
                    Dim temp As String = "aa"
                    Dim gos As String
                    Dim uth As Integer
                    Dim b1 As Integer
                    Dim f As Integer
                    Dim re As Integer
                    Dim qw As Integer
                    Dim dsvbsbg As Integer
                    ' Each block from here on handles one character box. It selects the character
                    ' in a combo box, reads a position from VevieTextBox and a number from
                    ' DidhvidTextBox, and picks one character of the combo's SelectedValue. It
                    ' then fills a new VCFS row from these values. Empty boxes are skipped, so
                    ' shorter input gives fewer rows. This first block is the only one that also
                    ' fills QehiwfheTextBox, and it places f between temp and g in the text.
                    If (TextBox1.Text = "") = False Then
                        ' All reads for this character come after this assignment. If no list
                        ' entry matches the character, SelectedValue can be Nothing, and the
                        ' ToString call below then throws NullReferenceException.
                        ComboBox4.Text = TextBox1.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        ' "/" is floating-point division, and the result is rounded to the nearest
                        ' Integer on assignment. qw = 7 gives 2.33 and re = 2, while qw = 8 gives
                        ' 2.67 and re = 3. A division by 3 never ends in exactly .5, so tie
                        ' rounding never applies.
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        ' re is a zero-based index into g, so g needs at least re + 1 characters
                        ' or Chars throws IndexOutOfRangeException. temp becomes that one
                        ' character and is also put into ComboBox2.
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        ' f and b1 are both read from DidhvidTextBox, with only the ComboBox2
                        ' assignment in between. When that text is unchanged, uth is f squared
                        ' minus 25 and f + b1 is twice f. With f = 6 this gives uth = 11 and f +
                        ' b1 = 12.
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        ' uth can be negative. f = 3 gives 9 - 25 = -16, and the minus sign then
                        ' appears in the record text.
                        uth = f * b1 - 25

                        ' AddNew starts a new VCFS row and makes it the current item. Every VCFS
                        ' record in this handler begins with this call, and none reaches the
                        ' database until the VCFS Update near the end.
                        VCFSBindingSource.AddNew()
                        ' The record text joins a fixed prefix, the picked character, the numbers,
                        ' g and gos, with fixed separators. Because + binds tighter than &, f + b1
                        ' is added before it is joined, so f = 6 contributes 12 rather than 66.
                        ' gos is read from ComboBox1, whose selection this block does not change.
                        VfvfTextBox.Text = "#t7vd" & temp & "" & f & "" & g & "" & uth & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        ' The Integer product is overflow-checked. userId = 2, hitfg = 3 and f = 6
                        ' give 2 * 3 * 197 = 1182. A product beyond the Integer range throws
                        ' OverflowException.
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)
                        dsvbsbg = Integer.Parse(DsvbsbgTextBox.Text)
                        ' Only this block fills QehiwfheTextBox. With dsvbsbg = 5, userId = 2 and
                        ' hitfg = 3, the value is 5 * 2 * 3 * 2113 = 63390.
                        QehiwfheTextBox.Text = dsvbsbg * userId * hitfg * 2113
                        ' The record text is appended to encodedName, which later becomes the text
                        ' of one combined VCFS row. Only the blocks for TextBox1 to TextBox10
                        ' append this way; the PIN and password blocks do not. Calling ToString on
                        ' a String returns the same text.
                        joined = encodedName & "" & VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    '' account holder name
                    '' for bank 2
                    If (TextBox2.Text = "") = False Then
                        ' The second name character follows the same steps, but its record text
                        ' leaves out f and uses a different fixed prefix. Each name position has
                        ' its own prefix, so two positions holding the same letter still give
                        ' different record text.
                        ComboBox4.Text = TextBox2.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        ' The layout from here on is prefix, temp, uth, g, a fixed separator, gos,
                        ' f + b1 and a fixed ending, so the digit runs of uth and f + b1 vary in
                        ' length with f.
                        VfvfTextBox.Text = "#t7vd(" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)
                        joined = encodedName & "" & VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    '' account holder name
                    '' for bank 3

                    If (TextBox11.Text = "") = False Then
                        ' This PIN block always runs, because the length check guarantees that
                        ' TextBox11 holds a character. It looks up through ComboBox1 instead of
                        ' ComboBox4 and handles TextBox11 to TextBox14 in turn, adding four VCFS
                        ' rows.
                        ComboBox1.Text = TextBox11.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        ' g and gos are both taken from ComboBox1's SelectedValue after the same
                        ' selection, so those two parts of the record text match. temp is chosen
                        ' but not placed in this block's text.
                        g = ComboBox1.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)
                        ' Setting ComboBox1.Text to the next PIN character changes the selection
                        ' before the next reads, so each PIN character gets its own qw, g and f
                        ' values.
                        ComboBox1.Text = TextBox12.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox1.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                        ComboBox1.Text = TextBox13.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox1.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                        ComboBox1.Text = TextBox14.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox1.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    '' account holder name
                    '' for bank 4
                    If (TextBox3.Text = "") = False Then
                        ' Name characters 3 to 10 repeat the first block's steps and differ only
                        ' in the fixed prefix. Each result is appended to encodedName in name
                        ' order, so the combined row keeps the name's character order.
                        ComboBox4.Text = TextBox3.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(b" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)
                        joined = encodedName & "" & VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    If (TextBox4.Text = "") = False Then
                        ComboBox4.Text = TextBox4.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bg" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)
                        joined = encodedName & "" & VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    If (TextBox5.Text = "") = False Then
                        ComboBox4.Text = TextBox5.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)
                        joined = encodedName & "" & VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    If (TextBox6.Text = "") = False Then
                        ComboBox4.Text = TextBox6.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)
                        joined = encodedName & "" & VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If
                    If (TextBox7.Text = "") = False Then
                        ComboBox4.Text = TextBox7.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^s" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)
                        joined = encodedName & "" & VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    If (TextBox8.Text = "") = False Then
                        ComboBox4.Text = TextBox8.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^dw" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)
                        joined = encodedName & "" & VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    If (TextBox9.Text = "") = False Then
                        ComboBox4.Text = TextBox9.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^vde" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)
                        joined = encodedName & "" & VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    If (TextBox10.Text = "") = False Then
                        ComboBox4.Text = TextBox10.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^mfed" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)
                        joined = encodedName & "" & VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    '' bank 5
                    If (TextBox51.Text = "") = False Then
                        ' The first two password characters, TextBox51 and TextBox52, become VCFS
                        ' rows before the combined name row. TextBox53 to TextBox70 are handled
                        ' after the profile-password row. Rows are added in this code order.
                        ComboBox4.Text = TextBox51.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        ' Password rows use the same Bqetbdf formula as the name rows. With a
                        ' fixed userId and hitfg, that value depends only on the f read for the
                        ' character.
                        VfvfTextBox.Text = "#t7vd(^" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox52.Text = "") = False Then
                        ComboBox4.Text = TextBox52.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(^b" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    ''transaction name

                    VCFSBindingSource.AddNew()
                    ' One more row holds the whole concatenated name text, with a fixed marker in
                    ' VeggvdTextBox. If the name was empty, encodedName is still "" and this row
                    ' gets empty text. For a 3-character name, the text is the three name records
                    ' joined in order with no separator.
                    VfvfTextBox.Text = encodedName
                    VeggvdTextBox.Text = "dsbdshfvdshfvcsdffdfdf"

                    ' Encodes the profile password in TextBox72 one character at a time with the
                    ' same kind of lookup. There is no twenty-character limit here, so every
                    ' character is processed. An empty profile password leaves the result empty.
                    encodedProfilePassword = ""
                    acLen = TextBox72.TextLength
                    For pos = 0 To acLen - 1
                        currentChar = TextBox72.Text.Chars(pos)
                        ' Spaces skip the lookup and are kept as they are. "a b" gives two
                        ' looked-up characters with a space between them.
                        If (currentChar = " ") Then
                            encodedProfilePassword = encodedProfilePassword + " "
                        Else
                            ' ComboBox4 is reused for the lookup. CInt accepts numeric text such
                            ' as "7.0" that Integer.Parse rejects, and throws InvalidCastException
                            ' on non-numeric text.
                            ComboBox4.Text = currentChar
                            number = CInt(VevieTextBox.Text)
                            ' Uses the same rounded division by 3 as re: number = 10 gives 3.33
                            ' and scaledNumber = 3.
                            scaledNumber = number / 3
                            passwordMap = ComboBox4.SelectedValue
                            ' SelectedValue is converted to String implicitly, and the character
                            ' at scaledNumber is taken. The mapped text must therefore be longer
                            ' than that index, or Chars throws.
                            mappedPasswordChar = passwordMap.Chars(scaledNumber)
                            encodedProfilePassword = encodedProfilePassword + "" + mappedPasswordChar

                        End If
                    Next


                    ''bank ac part
                    ''20 billwise for
                    number = ComboBox3.SelectedValue
                    ' The selected value of ComboBox3 is converted to Integer and multiplied by 11
                    ' * 213 = 2343, so a selected value of 4 gives 9372. A value above 916,000 or
                    ' so overflows Integer and throws.
                    scaledNumber = number * 11 * 213

                    VCFSBindingSource.AddNew()
                    ' The profile-password row places the encoded password, with its spaces
                    ' preserved, and the scaled number between fixed literals, with its own marker
                    ' in VeggvdTextBox.
                    VfvfTextBox.Text = "!*^D*Ehv9." & encodedProfilePassword & ".?##bfg" & scaledNumber & "*E%%%%56!5*&("
                    VeggvdTextBox.Text = "GSteogivbfvvdivs"
                    ' The text of DsvbsbgTextBox is converted to a number implicitly before
                    ' multiplying. "5" with userId 2 gives 5 * 2 * 3 * 71 = 2130. Non-numeric text
                    ' throws InvalidCastException.
                    BqetbdfTextBox.Text = (DsvbsbgTextBox.Text) * userId * 3 * 71


                    ' The remaining password characters, TextBox53 to TextBox70, each get a VCFS
                    ' row with a position-specific prefix. Boxes beyond the password's length are
                    ' empty and skipped, so a 12-character password adds its last row at
                    ' TextBox62.
                    If (TextBox53.Text = "") = False Then
                        ComboBox4.Text = TextBox53.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(^bg" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox54.Text = "") = False Then
                        ComboBox4.Text = TextBox54.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(^bgd" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox55.Text = "") = False Then
                        ComboBox4.Text = TextBox55.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(^bgds" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox56.Text = "") = False Then
                        ComboBox4.Text = TextBox56.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^pe" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox57.Text = "") = False Then
                        ComboBox4.Text = TextBox57.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^cai" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox58.Text = "") = False Then
                        ComboBox4.Text = TextBox58.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^kbce" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox59.Text = "") = False Then
                        ComboBox4.Text = TextBox59.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^vwefw" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox60.Text = "") = False Then
                        ComboBox4.Text = TextBox60.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^ltdfss" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox61.Text = "") = False Then
                        ComboBox4.Text = TextBox61.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^lwdsfss" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox62.Text = "") = False Then
                        ComboBox4.Text = TextBox62.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^qsedwsws" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox63.Text = "") = False Then
                        ComboBox4.Text = TextBox63.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^bewfsddes" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox64.Text = "") = False Then
                        ComboBox4.Text = TextBox64.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^kexwadwdfe" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox65.Text = "") = False Then
                        ComboBox4.Text = TextBox65.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^ashebbfjfbj" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox66.Text = "") = False Then
                        ComboBox4.Text = TextBox66.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^vwedsdsdsdds" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox67.Text = "") = False Then
                        ComboBox4.Text = TextBox67.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^podsnesdqsedl" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox68.Text = "") = False Then
                        ComboBox4.Text = TextBox68.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^podsnesdqsedlw" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox69.Text = "") = False Then
                        ComboBox4.Text = TextBox69.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^podsnesdqsedles" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If

                    If (TextBox70.Text = "") = False Then
                        ComboBox4.Text = TextBox70.Text
                        qw = Integer.Parse(VevieTextBox.Text)
                        re = qw / 3
                        g = ComboBox4.SelectedValue.ToString()
                        temp = g.Chars(re)
                        f = Integer.Parse(DidhvidTextBox.Text)
                        ComboBox2.Text = temp
                        b1 = Integer.Parse(DidhvidTextBox.Text)
                        gos = ComboBox1.SelectedValue.ToString()
                        uth = f * b1 - 25

                        VCFSBindingSource.AddNew()
                        VfvfTextBox.Text = "#t7vd(bgd^podsnesdqsedlqas" & temp & "" & uth & "" & g & "fdhjhfjgh" & gos & "" & f + b1 & "bicgwg"
                        BqetbdfTextBox.Text = userId * hitfg * (191 + f)

                    End If


                    ''updating dafault statues
                    Ejfg1elTextBox.Text = "1"
                    ' After the status field is set to "1", the user ID text is copied into
                    ' WtgonvltgTextBox before the final commit.
                    WtgonvltgTextBox.Text = Dhek78bnIDTextBox.Text

                    ' Validate and EndEdit commit the VCFS row still being edited. Update then
                    ' sends all pending VCFS changes, including every row added in this handler.
                    ' If that throws, Sdnwqi is not written, because its update comes next.
                    Me.Validate()
                    Me.VCFSBindingSource.EndEdit()

                    Me.VCFSTableAdapter.Update(Me.BVFngDataSet.VCFS)

                    ' Commits the Sdnwqi row that AddNew started at load or after the previous
                    ' save.
                    Me.SdnwqiBindingSource.EndEdit()

                    ' Writes the Sdnwqi table. This comes after VCFS, so a failure here leaves the
                    ' VCFS rows saved without the matching Sdnwqi row.
                    Me.SdnwqiTableAdapter.Update(Me.BVFngDataSet.Sdnwqi)

                    ' Starts the next blank Sdnwqi row, so a later save does not edit the row just
                    ' written.
                    SdnwqiBindingSource.AddNew()

                    ''reseting
                    TextBox30.Text = ""
                    ' Clears the typed inputs so the next click starts from empty fields. The
                    ' character boxes are left filled here, but the clearing loop near the top
                    ' empties them at the start of the next save.
                    TextBox27.Text = ""
                    TextBox72.Text = ""
                    TextBox71.Text = ""
                    TextBox73.Text = ""

                    txtName.Text = ""
                    txtP.Text = ""
                    VbwobTextBox.Text = ""
                    TextBox176.Text = ""

                    ' Shows a picture from the project resources together with the confirmation
                    ' message.
                    PictureBox2.Show()
                    PictureBox2.Image = My.Resources.right1

                    ' Reached only when all the updates above completed without an exception.
                    MsgBox("Bank detail were saved successfully")
                Else
                    ' Reached when the two profile-password fields differ. Nothing has been
                    ' written yet, and the typed inputs are kept.
                    MsgBox("Pofile passwod did not match")
                End If


            Else
                ' Reached when TextBox71 differs from txtP. No table has been touched, and only
                ' EfbwefTextBox was changed.
                MsgBox("Password did not match with the above")
            End If

        Else
            ' Reached when TextBox30 is empty. This is the first check, so nothing else in the
            ' handler has run.
            MsgBox("Please enter bank name")
        End If

    End Sub

End Class
