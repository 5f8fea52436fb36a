Partial Public Class CreateUser
    Inherits Form

    ''' <summary>
    ''' Fills the three dataset tables before the form is used, so the binding sources that
    ''' Button5_Click later calls AddNew and EndEdit on work over loaded tables. Fill marks the
    ''' loaded rows as unchanged, so the table adapters' Update calls send only the rows this form
    ''' adds afterwards.
    ''' </summary>
    Private Sub CreateUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BOCDTableAdapter.Fill(Me.BVFngDataSet.BOCD)
        Me.VCFSTableAdapter.Fill(Me.BVFngDataSet.VCFS)
        ' GPT1257jwpsen is the table that receives the one new row per click. VCFS receives the
        ' many smaller rows built from single characters, the whole username encoding and the
        ' mobile encoding.
        Me.GPT1257jwpsenTableAdapter.Fill(Me.BVFngDataSet.GPT1257jwpsen)
    End Sub

    ''' <summary>
    ''' Checks six inputs in a fixed nested order. If all pass, it adds one GPT1257jwpsen row and a
    ''' run of VCFS rows, fills them from transformed copies of the username, password and mobile
    ''' text, and saves both tables. A failed check shows one message and returns before any AddNew,
    ''' so nothing is added to the dataset.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        ' Kept as a Double, so the length products computed below are floating-point values
        ' written out as whole-number text. For example, a length of 8 times 513 is written as
        ' "4104".
        Dim nameLeft As Double 'name length
        ' The thirty e-values start at 1 further down. Each is replaced by the digit in its
        ' matching character slot when that slot holds a digit.
        Dim e1 As Integer
        Dim e2 As Integer
        Dim e3 As Integer
        Dim e4 As Integer
        Dim e5 As Integer
        Dim e6 As Integer
        Dim e7 As Integer
        Dim e8 As Integer
        Dim e9 As Integer
        Dim e10 As Integer
        Dim e11 As Integer
        Dim e12 As Integer
        Dim e13 As Integer
        Dim e14 As Integer
        Dim e15 As Integer
        Dim e16 As Integer
        Dim e17 As Integer
        Dim e18 As Integer
        Dim e19 As Integer
        Dim e20 As Integer
        Dim e21 As Integer
        Dim e22 As Integer
        Dim e23 As Integer
        Dim e24 As Integer
        Dim e25 As Integer
        Dim e26 As Integer
        Dim e27 As Integer
        Dim e28 As Integer
        Dim e29 As Integer
        Dim e30 As Integer
        ' joined and encodedName build the username encoding by repeated concatenation, one
        ' segment for each non-empty username slot, in username order.
        Dim joined As String
        Dim encodedName As String
        ' Used only when the mobile text is short, to pad it out before it is cut to eight
        ' characters.
        Dim paddedMobile As String
        ' Holds the combobox value for the character most recently encoded. It starts as Nothing
        ' and is overwritten before each use.
        Dim mappedValue As String = Nothing


        ' The first failing check decides the message: password length, username length,
        ' confirmation, mobile, e-mail, then name. Each length test is TextLength > 6, so a value
        ' needs at least seven characters to pass and exactly six fails.
        If txtP.TextLength > 6 Then

            If txtName.TextLength > 6 Then

                ' The confirmation box must equal the password text. It needs no length test of
                ' its own, because matching a password that already passed implies the same
                ' length.
                If TextBox71.Text = txtP.Text Then

                    ' TextBox72 is the box the failure message calls the mobile number. Its text
                    ' is encoded character by character further down.
                    If TextBox72.TextLength > 6 Then

                        ' TextBox73 is the box the failure message calls the e-mail ID. It is only
                        ' length-checked here, and this handler reads its text nowhere else.
                        If TextBox73.TextLength > 6 Then

                            ' TextBox30 is the box the failure message calls the name. Once every
                            ' check passes, its text is copied unchanged into BHLIfe5nkTextBox.
                            If TextBox30.TextLength > 6 Then

                                ' Opens a pending new row in the GPT1257jwpsen binding source. It
                                ' stays uncommitted until EndEdit and the table adapter Update on
                                ' the success path, or it is cancelled in the branch that reports
                                ' the username as unavailable.
                                GPT1257jwpsenBindingSource.AddNew()
                                BHLIfe5nkTextBox.Text = TextBox30.Text
                                ' The date and time go into four separate boxes as plain numbers,
                                ' with no zero padding and no year. At 09:05 the hour and minute
                                ' boxes receive "9" and "5", and the day and month boxes are
                                ' filled the same way.
                                txtDt.Text = Today.Day
                                txtMo.Text = Today.Month
                                TxtH.Text = Now.TimeOfDay.Hours
                                txtMin.Text = Now.TimeOfDay.Minutes

                                '++++++encypting username
                                nameLeft = txtName.TextLength
                                ' Starts as the password length. It is set to the same value again
                                ' just before the password characters are copied.
                                Dim passwordLeft As Double = txtP.TextLength
                                Dim mobileLength As Double = TextBox72.TextLength
                                ' A mobile entry shorter than six characters gets a fixed filler
                                ' appended, and only the first eight characters are kept. A
                                ' five-character entry therefore becomes those five characters
                                ' plus the filler's first three, and the stored length is forced
                                ' to 8.
                                If mobileLength < 6 Then
                                    paddedMobile = TextBox72.Text + "egnvbcdjfbj"
                                    TextBox72.Text = paddedMobile.Substring(0, 8)
                                    mobileLength = 8
                                End If
                                ' The three lengths are stored multiplied by fixed factors, and
                                ' each Double product is converted to text. A username of 8
                                ' characters gives 4104, a password of 10 gives 8170, and a mobile
                                ' of 10 gives 9160.
                                DnkbgTextBox.Text = (nameLeft * 513)
                                BjdbfjdfTextBox.Text = (passwordLeft * 817)
                                BfvvfhTextBox.Text = (mobileLength * 916)


                                ' Integer.Parse throws FormatException if Dhek78bnIDTextBox is
                                ' empty or not a whole number. The parsed userId feeds every
                                ' BqetbdfTextBox value written below.
                                Dim userId As Integer = Integer.Parse(Dhek78bnIDTextBox.Text)


                                ' Clears all thirty character slots first. Later steps encode any
                                ' slot whose text is not empty, so characters left over from an
                                ' earlier, longer entry would otherwise be encoded again.
                                For Each box As TextBox In {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10,
                                                            TextBox51, TextBox52, TextBox53, TextBox54, TextBox55, TextBox56, TextBox57, TextBox58, TextBox59, TextBox60,
                                                            TextBox61, TextBox62, TextBox63, TextBox64, TextBox65, TextBox66, TextBox67, TextBox68, TextBox69, TextBox70}
                                    box.Text = ""
                                Next
                                ' Copies the username into TextBox1 to TextBox10 one character at
                                ' a time, decrementing nameLeft after each copy. Once nameLeft
                                ' reaches zero the remaining slots stay empty. A 7-character name
                                ' fills TextBox1 to TextBox7, and characters past the tenth are
                                ' never copied.
                                If (nameLeft <> 0) Then
                                    ' Chars returns a Char, which the Text property receives as a
                                    ' one-character string.
                                    TextBox1.Text = txtName.Text.Chars(0)
                                    nameLeft = nameLeft - 1
                                End If
                                If (nameLeft <> 0) Then
                                    TextBox2.Text = txtName.Text.Chars(1)
                                    nameLeft = nameLeft - 1
                                End If
                                If (nameLeft <> 0) Then
                                    TextBox3.Text = txtName.Text.Chars(2)
                                    nameLeft = nameLeft - 1
                                End If
                                If (nameLeft <> 0) Then
                                    TextBox4.Text = txtName.Text.Chars(3)
                                    nameLeft = nameLeft - 1
                                End If
                                If (nameLeft <> 0) Then
                                    TextBox5.Text = txtName.Text.Chars(4)
                                    nameLeft = nameLeft - 1
                                End If
                                If (nameLeft <> 0) Then
                                    TextBox6.Text = txtName.Text.Chars(5)
                                    nameLeft = nameLeft - 1
                                End If
                                ' Records how many username characters remain after the first six.
                                ' Because the username must be longer than six characters, this is
                                ' at least 1; a 9-character name writes "3".
                                TextBox27.Text = nameLeft.ToString()
                                ' Slots 7 to 10 continue the same pattern. For names of 10 or more
                                ' characters, nameLeft ends at the length minus 10 instead of 0.
                                If (nameLeft <> 0) Then
                                    TextBox7.Text = txtName.Text.Chars(6)
                                    nameLeft = nameLeft - 1
                                End If
                                If (nameLeft <> 0) Then
                                    TextBox8.Text = txtName.Text.Chars(7)
                                    nameLeft = nameLeft - 1
                                End If
                                If (nameLeft <> 0) Then
                                    TextBox9.Text = txtName.Text.Chars(8)
                                    nameLeft = nameLeft - 1
                                End If
                                If (nameLeft <> 0) Then
                                    TextBox10.Text = txtName.Text.Chars(9)
                                    nameLeft = nameLeft - 1
                                End If
                                ' Password characters go into TextBox51 to TextBox70, so at most
                                ' twenty are kept. For a 12-character password, TextBox51 to
                                ' TextBox62 are filled and TextBox63 to TextBox70 stay empty from
                                ' the clearing loop.
                                passwordLeft = txtP.TextLength
                                If (passwordLeft <> 0) Then
                                    TextBox51.Text = txtP.Text.Chars(0)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox52.Text = txtP.Text.Chars(1)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox53.Text = txtP.Text.Chars(2)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox54.Text = txtP.Text.Chars(3)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox55.Text = txtP.Text.Chars(4)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox56.Text = txtP.Text.Chars(5)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox57.Text = txtP.Text.Chars(6)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox58.Text = txtP.Text.Chars(7)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox59.Text = txtP.Text.Chars(8)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox60.Text = txtP.Text.Chars(9)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox61.Text = txtP.Text.Chars(10)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox62.Text = txtP.Text.Chars(11)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox63.Text = txtP.Text.Chars(12)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox64.Text = txtP.Text.Chars(13)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox65.Text = txtP.Text.Chars(14)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox66.Text = txtP.Text.Chars(15)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox67.Text = txtP.Text.Chars(16)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox68.Text = txtP.Text.Chars(17)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox69.Text = txtP.Text.Chars(18)
                                    passwordLeft = passwordLeft - 1
                                End If
                                If (passwordLeft <> 0) Then
                                    TextBox70.Text = txtP.Text.Chars(19)
                                    passwordLeft = passwordLeft - 1
                                End If

                                ' Every e-value starts at 1. That value stays when its slot is
                                ' empty or does not hold a number.
                                e28 = 1
                                e29 = 1
                                e30 = 1
                                e27 = 1
                                e1 = 1
                                e2 = 1
                                e3 = 1
                                e4 = 1
                                e5 = 1
                                e6 = 1
                                e7 = 1
                                e8 = 1
                                e9 = 1
                                e10 = 1
                                e11 = 1
                                e12 = 1
                                e13 = 1
                                e14 = 1
                                e15 = 1
                                e16 = 1
                                e17 = 1
                                e18 = 1
                                e19 = 1
                                e20 = 1
                                e21 = 1
                                e22 = 1
                                e23 = 1
                                e24 = 1
                                e25 = 1
                                e26 = 1

                                ' Each slot from TextBox1 to TextBox26 is tested with IsNumeric
                                ' and, when it holds a digit, parsed into its e-value. A username
                                ' starting "7x" sets e28 to 7 and leaves e29 at 1. The first four
                                ' slots feed e28, e29, e30 and e27 in that order, and TextBox5
                                ' onward feed e1 onward.
                                If IsNumeric(TextBox1.Text) = True Then
                                    e28 = Int32.Parse(TextBox1.Text)
                                End If
                                If IsNumeric(TextBox2.Text) = True Then
                                    e29 = Int32.Parse(TextBox2.Text)
                                End If
                                If IsNumeric(TextBox3.Text) = True Then
                                    e30 = Int32.Parse(TextBox3.Text)
                                End If
                                If IsNumeric(TextBox4.Text) = True Then
                                    e27 = Int32.Parse(TextBox4.Text)
                                End If
                                If IsNumeric(TextBox5.Text) = True Then
                                    e1 = Int32.Parse(TextBox5.Text)
                                End If
                                If IsNumeric(TextBox6.Text) = True Then
                                    e2 = Int32.Parse(TextBox6.Text)
                                End If
                                If IsNumeric(TextBox7.Text) = True Then
                                    e3 = Int32.Parse(TextBox7.Text)
                                End If
                                If IsNumeric(TextBox8.Text) = True Then
                                    e4 = Int32.Parse(TextBox8.Text)
                                End If
                                If IsNumeric(TextBox9.Text) = True Then
                                    e5 = Int32.Parse(TextBox9.Text)
                                End If
                                If IsNumeric(TextBox10.Text) = True Then
                                    e6 = Int32.Parse(TextBox10.Text)
                                End If
                                ' This handler does not fill TextBox11 to TextBox26, so e7 to e22
                                ' come from whatever text those boxes already hold.
                                If IsNumeric(TextBox11.Text) = True Then
                                    e7 = Int32.Parse(TextBox11.Text)
                                End If
                                If IsNumeric(TextBox12.Text) = True Then
                                    e8 = Int32.Parse(TextBox12.Text)
                                End If
                                If IsNumeric(TextBox13.Text) = True Then
                                    e9 = Int32.Parse(TextBox13.Text)
                                End If
                                If IsNumeric(TextBox14.Text) = True Then
                                    e10 = Int32.Parse(TextBox14.Text)
                                End If
                                If IsNumeric(TextBox15.Text) = True Then
                                    e11 = Int32.Parse(TextBox15.Text)
                                End If
                                If IsNumeric(TextBox16.Text) = True Then
                                    e12 = Int32.Parse(TextBox16.Text)
                                End If
                                If IsNumeric(TextBox17.Text) = True Then
                                    e13 = Int32.Parse(TextBox17.Text)
                                End If
                                If IsNumeric(TextBox18.Text) = True Then
                                    e14 = Int32.Parse(TextBox18.Text)
                                End If
                                If IsNumeric(TextBox19.Text) = True Then
                                    e15 = Int32.Parse(TextBox19.Text)
                                End If
                                If IsNumeric(TextBox20.Text) = True Then
                                    e16 = Int32.Parse(TextBox20.Text)
                                End If
                                If IsNumeric(TextBox21.Text) = True Then
                                    e17 = Int32.Parse(TextBox21.Text)
                                End If
                                If IsNumeric(TextBox22.Text) = True Then
                                    e18 = Int32.Parse(TextBox22.Text)
                                End If
                                If IsNumeric(TextBox23.Text) = True Then
                                    e19 = Int32.Parse(TextBox23.Text)
                                End If
                                If IsNumeric(TextBox24.Text) = True Then
                                    e20 = Int32.Parse(TextBox24.Text)
                                End If
                                If IsNumeric(TextBox25.Text) = True Then
                                    e21 = Int32.Parse(TextBox25.Text)
                                End If
                                If IsNumeric(TextBox26.Text) = True Then
                                    e22 = Int32.Parse(TextBox26.Text)
                                End If
                                ' encodedName collects the username encoding. keyChar starts as
                                ' "aa" and is overwritten from the combobox map before it is used.
                                joined = ""
                                encodedName = ""
                                Dim keyChar As String = "aa"
                                ' First username character. Setting ComboBox1.Text selects the
                                ' list item whose text matches the character, and SelectedValue
                                ' then gives the string mapped to it. If no item matches,
                                ' SelectedIndex becomes -1, SelectedValue is Nothing and the
                                ' ToString call throws. Every username character must therefore
                                ' appear in ComboBox1's list.
                                If Me.TextBox1.Text <> "" Then

                                    Me.ComboBox1.Text = Me.TextBox1.Text
                                    Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                    ' VB's / operator divides as floating point, and assigning the
                                    ' result to an Integer rounds to the nearest whole number. A
                                    ' key of 14 gives 4.67, which rounds to 5, and 10 gives 3.33,
                                    ' which rounds to 3. mappedValue must be longer than that
                                    ' index, or Chars throws IndexOutOfRangeException.
                                    Dim keyIndex As Integer = keyNumber / 3
                                    mappedValue = Me.ComboBox1.SelectedValue.ToString
                                    keyChar = mappedValue.Chars(keyIndex)
                                    ' factorA and factorB both parse DidhvidTextBox, one before
                                    ' and one after ComboBox2 receives the chosen character. They
                                    ' are equal unless that assignment changes DidhvidTextBox's
                                    ' text through the form's bindings or event handlers.
                                    Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Me.ComboBox2.Text = keyChar
                                    Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                    ' With DidhvidTextBox holding 7, product is 7 * 7 - 25 = 24,
                                    ' and the sum written into the segment is 14.
                                    Dim product As Integer = factorA * factorB - 25
                                    ' Starts another VCFS row for this character, so each
                                    ' non-empty username slot adds a row of its own.
                                    VCFSBindingSource.AddNew()

                                    ' In VB, + binds tighter than &, so factorA + factorB is added
                                    ' as numbers before concatenation: 7 and 7 give "14", not
                                    ' "77". The segment consists of a fixed prefix, the product,
                                    ' the mapped value, a fixed separator, the mapped value read
                                    ' again, the sum and a fixed suffix.
                                    VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                    ' Only the first username character's row uses userId times
                                    ' 313; a userId of 5 gives 1565. Every later row uses the
                                    ' DsvbsbgTextBox formula instead.
                                    BqetbdfTextBox.Text = userId * 313
                                    ' Appends this segment to the running encoding. encodedName
                                    ' starts empty, so after this first slot it equals the segment
                                    ' alone.
                                    joined = encodedName & "" & Me.VfvfTextBox.Text
                                    encodedName = joined.ToString()
                                End If
                                ' Second username character. The lookup is the same as for the
                                ' first, but the stored number is DsvbsbgTextBox times userId
                                ' times 213.
                                If Me.TextBox2.Text <> "" Then

                                    Me.ComboBox1.Text = Me.TextBox2.Text
                                    Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                    Dim keyIndex As Integer = keyNumber / 3
                                    mappedValue = Me.ComboBox1.SelectedValue.ToString
                                    keyChar = mappedValue.Chars(keyIndex)
                                    Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Me.ComboBox2.Text = keyChar
                                    Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                    Dim product As Integer = factorA * factorB - 25
                                    VCFSBindingSource.AddNew()

                                    VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                    ' DsvbsbgTextBox.Text is converted to a number implicitly for
                                    ' the multiplication. With "2" and a userId of 5, the result
                                    ' is 2 * 5 * 3 * 71 = 2130. Non-numeric text throws
                                    ' InvalidCastException.
                                    BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    joined = encodedName & "" & Me.VfvfTextBox.Text
                                    encodedName = joined.ToString
                                End If
                                ' Each username block overwrites mappedValue, keyChar and
                                ' VfvfTextBox. After the last non-empty slot they hold that slot's
                                ' values, which the availability test then reads.
                                If Me.TextBox3.Text <> "" Then

                                    Me.ComboBox1.Text = Me.TextBox3.Text
                                    Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                    Dim keyIndex As Integer = keyNumber / 3
                                    mappedValue = Me.ComboBox1.SelectedValue.ToString
                                    keyChar = mappedValue.Chars(keyIndex)
                                    Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Me.ComboBox2.Text = keyChar
                                    Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                    Dim product As Integer = factorA * factorB - 25
                                    VCFSBindingSource.AddNew()

                                    VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                    BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    joined = encodedName & "" & Me.VfvfTextBox.Text
                                    encodedName = joined.ToString
                                End If
                                ' product and the sum depend only on DidhvidTextBox, so they
                                ' repeat from segment to segment while it is unchanged. Between
                                ' segments only the mapped value differs.
                                If Me.TextBox4.Text <> "" Then

                                    Me.ComboBox1.Text = Me.TextBox4.Text
                                    Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                    Dim keyIndex As Integer = keyNumber / 3
                                    mappedValue = Me.ComboBox1.SelectedValue.ToString
                                    keyChar = mappedValue.Chars(keyIndex)
                                    Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Me.ComboBox2.Text = keyChar
                                    Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                    Dim product As Integer = factorA * factorB - 25
                                    VCFSBindingSource.AddNew()

                                    VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                    BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    joined = encodedName & "" & Me.VfvfTextBox.Text
                                    encodedName = joined.ToString
                                End If
                                ' Fifth username character, taken from TextBox5, which holds
                                ' Chars(4) of the username.
                                If Me.TextBox5.Text <> "" Then

                                    Me.ComboBox1.Text = Me.TextBox5.Text
                                    Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                    Dim keyIndex As Integer = keyNumber / 3
                                    mappedValue = Me.ComboBox1.SelectedValue.ToString
                                    keyChar = mappedValue.Chars(keyIndex)
                                    Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Me.ComboBox2.Text = keyChar
                                    Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                    Dim product As Integer = factorA * factorB - 25
                                    VCFSBindingSource.AddNew()

                                    VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                    BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    joined = encodedName & "" & Me.VfvfTextBox.Text
                                    encodedName = joined.ToString
                                End If
                                ' Sixth username character. Because a valid username has at least
                                ' seven characters, slots one to six are always filled when this
                                ' handler gets here.
                                If Me.TextBox6.Text <> "" Then

                                    Me.ComboBox1.Text = Me.TextBox6.Text
                                    Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                    Dim keyIndex As Integer = keyNumber / 3
                                    mappedValue = Me.ComboBox1.SelectedValue.ToString
                                    keyChar = mappedValue.Chars(keyIndex)
                                    Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Me.ComboBox2.Text = keyChar
                                    Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                    Dim product As Integer = factorA * factorB - 25
                                    VCFSBindingSource.AddNew()

                                    VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                    BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    joined = encodedName & "" & Me.VfvfTextBox.Text
                                    encodedName = joined.ToString
                                End If
                                ' Slots 7 to 10 run only for longer usernames. For a 7-character
                                ' name, TextBox8 to TextBox10 are empty and skipped, so
                                ' encodedName ends with seven segments.
                                If Me.TextBox7.Text <> "" Then

                                    Me.ComboBox1.Text = Me.TextBox7.Text
                                    Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                    Dim keyIndex As Integer = keyNumber / 3
                                    mappedValue = Me.ComboBox1.SelectedValue.ToString
                                    keyChar = mappedValue.Chars(keyIndex)
                                    Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Me.ComboBox2.Text = keyChar
                                    Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                    Dim product As Integer = factorA * factorB - 25
                                    VCFSBindingSource.AddNew()

                                    VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                    BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    joined = encodedName & "" & Me.VfvfTextBox.Text
                                    encodedName = joined.ToString
                                End If
                                ' Eighth character. Its segment is appended only when the username
                                ' has eight or more characters.
                                If Me.TextBox8.Text <> "" Then

                                    Me.ComboBox1.Text = Me.TextBox8.Text
                                    Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                    Dim keyIndex As Integer = keyNumber / 3
                                    mappedValue = Me.ComboBox1.SelectedValue.ToString
                                    keyChar = mappedValue.Chars(keyIndex)
                                    Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Me.ComboBox2.Text = keyChar
                                    Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                    Dim product As Integer = factorA * factorB - 25
                                    VCFSBindingSource.AddNew()

                                    VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                    BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    joined = encodedName & "" & Me.VfvfTextBox.Text
                                    encodedName = joined.ToString
                                End If
                                ' Ninth character, present only for usernames of nine or more
                                ' characters.
                                If Me.TextBox9.Text <> "" Then

                                    Me.ComboBox1.Text = Me.TextBox9.Text
                                    Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                    Dim keyIndex As Integer = keyNumber / 3
                                    mappedValue = Me.ComboBox1.SelectedValue.ToString
                                    keyChar = mappedValue.Chars(keyIndex)
                                    Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Me.ComboBox2.Text = keyChar
                                    Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                    Dim product As Integer = factorA * factorB - 25
                                    VCFSBindingSource.AddNew()

                                    VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                    BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    joined = encodedName & "" & Me.VfvfTextBox.Text
                                    encodedName = joined.ToString
                                End If
                                ' Tenth and last username slot. Characters beyond the tenth were
                                ' never copied, so they add no segment and no VCFS row.
                                If Me.TextBox10.Text <> "" Then

                                    Me.ComboBox1.Text = Me.TextBox10.Text
                                    Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                    Dim keyIndex As Integer = keyNumber / 3
                                    mappedValue = Me.ComboBox1.SelectedValue.ToString
                                    keyChar = mappedValue.Chars(keyIndex)
                                    Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Me.ComboBox2.Text = keyChar
                                    Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                    Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                    Dim product As Integer = factorA * factorB - 25
                                    VCFSBindingSource.AddNew()

                                    VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                    BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    joined = encodedName & "" & Me.VfvfTextBox.Text
                                    encodedName = joined.ToString
                                End If
                                ' Shows the full username encoding in ComboBox7 before the
                                ' availability test.
                                Me.ComboBox7.Text = encodedName
                                ' Continues only if the last segment written to VfvfTextBox
                                ' differs from the whole accumulated encoding and VeggvdTextBox
                                ' already holds the same marker literal this branch writes later.
                                ' Otherwise the else branch rolls back and reports the username as
                                ' unavailable. VB's And evaluates both comparisons.
                                If Me.VfvfTextBox.Text <> encodedName And Me.VeggvdTextBox.Text = "GSteogevevgehivbfvvdivs" Then
                                    ' Password characters use the same combobox lookup as the
                                    ' username but are not appended to encodedName. Each one only
                                    ' gets its own VCFS row.
                                    If Me.TextBox51.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox51.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        ' Every password row uses the DsvbsbgTextBox formula,
                                        ' including the first one, unlike the first username row.
                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    ' Second password character. Like the first, it is added
                                    ' before the username and mobile rows.
                                    If Me.TextBox52.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox52.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    ' After the first two password rows, one row receives the
                                    ' whole username encoding and the marker literal. VCFS rows
                                    ' are therefore added in this order: password 1, password 2,
                                    ' username, mobile, then password 3 onward.
                                    VCFSBindingSource.AddNew()

                                    ' encodedName is the concatenation of all username segments,
                                    ' so this row's text is several segments long. A 7-character
                                    ' name gives seven segments.
                                    VfvfTextBox.Text = encodedName.ToString()
                                    BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    VeggvdTextBox.Text = "GSteogevevgehivbfvvdivs"
                                    Dim encodedMobile As String = ""
                                    Dim index As Integer = 0
                                    ' Visits each character of the mobile text by position and
                                    ' keeps spaces as spaces. "98 76" keeps its gap at position 2
                                    ' in the encoded result.
                                    While index <= TextBox72.TextLength - 1
                                        Dim currentChar As String = TextBox72.Text.Chars(index)
                                        If currentChar = " " Then
                                            Dim joinedMobile As String = encodedMobile & " "
                                            encodedMobile = joinedMobile
                                        Else

                                            ' The mobile lookup uses ComboBox4 and takes the
                                            ' character at the loop position from the mapped
                                            ' string. The fourth digit therefore takes Chars(3) of
                                            ' its own mapped string, so each mapped string must be
                                            ' longer than the digit's position; the last digit of
                                            ' a 10-digit number needs at least 10 characters.
                                            Me.ComboBox4.Text = currentChar
                                            ' CInt rounds a fractional value and throws
                                            ' InvalidCastException on non-numeric text, so
                                            ' VndoveTextBox must hold a number for every non-space
                                            ' mobile character.
                                            Dim mobileKey As Integer = CInt(VndoveTextBox.Text)
                                            Dim mobileKeyIndex As Integer = mobileKey / 7
                                            ' SelectedValue is converted to a String implicitly.
                                            ' If no item matches the character, it is Nothing and
                                            ' the Chars call below throws NullReferenceException.
                                            Dim mobileMap As String = Me.ComboBox4.SelectedValue
                                            Dim mappedMobileChar As String = mobileMap.Chars(index)
                                            Dim joinedMobile As String = encodedMobile & "" & mappedMobileChar
                                            encodedMobile = joinedMobile
                                        End If
                                        ' The position advances for spaces as well, so a digit
                                        ' after a space still uses its own position in the
                                        ' original text.
                                        index += 1
                                    End While
                                    ' ComboBox3.SelectedValue is converted to an Integer and
                                    ' multiplied by 11 * 213 = 2343, so 4 becomes 9372. Values of
                                    ' 916,553 or more exceed Integer's range and throw
                                    ' OverflowException.
                                    Dim selectedNumber As Integer = Me.ComboBox3.SelectedValue
                                    Dim scaledNumber As Integer = selectedNumber * 11 * 213
                                    ' Adds the mobile row. Its text is a fixed prefix, the scaled
                                    ' number, a fixed separator, the encoded mobile and a fixed
                                    ' suffix.
                                    VCFSBindingSource.AddNew()

                                    VfvfTextBox.Text = "!*^D*Ehv9." & scaledNumber & ".?##bfg" & encodedMobile & "*E%%%%56!5*&("


                                    ' The mobile row gets a different marker literal from the
                                    ' username row, so the two kinds of row carry different
                                    ' VeggvdTextBox values.
                                    VeggvdTextBox.Text = "GSteogivbfvvdivs"

                                    ' Same formula as the password rows, so with "2" and a userId
                                    ' of 5 this row also gets 2130.
                                    BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    ' Password slots 53 to 70 are encoded after the mobile row.
                                    ' Empty slots add no rows, so a 12-character password adds
                                    ' twelve password rows in all.
                                    If Me.TextBox53.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox53.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    ' Every password row reads the same DsvbsbgTextBox and userId,
                                    ' so all of them carry the same BqetbdfTextBox number.
                                    If Me.TextBox54.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox54.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox55.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox55.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox56.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox56.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox57.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox57.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox58.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox58.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox59.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox59.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    ' Tenth password character. Slots from here on are filled only
                                    ' for passwords longer than nine characters.
                                    If Me.TextBox60.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox60.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox61.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox61.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox62.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox62.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox63.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox63.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox64.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox64.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox65.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox65.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox66.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox66.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox67.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox67.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox68.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox68.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    If Me.TextBox69.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox69.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If
                                    ' Twentieth and last password slot. Characters beyond the
                                    ' twentieth were never copied, so they add no rows.
                                    If Me.TextBox70.Text <> "" Then

                                        Me.ComboBox1.Text = Me.TextBox70.Text
                                        Dim keyNumber As Integer = Int32.Parse(VevieTextBox.Text)
                                        Dim keyIndex As Integer = keyNumber / 3
                                        mappedValue = Me.ComboBox1.SelectedValue.ToString
                                        keyChar = mappedValue.Chars(keyIndex)
                                        Dim factorA As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Me.ComboBox2.Text = keyChar
                                        Dim factorB As Integer = Int32.Parse(DidhvidTextBox.Text)
                                        Dim mappedValue2 As String = Me.ComboBox1.SelectedValue.ToString
                                        Dim product As Integer = factorA * factorB - 25
                                        VCFSBindingSource.AddNew()

                                        VfvfTextBox.Text = "#t7vd(bgd^" & product & "" & mappedValue & "fdhjhfjgh" & mappedValue2 & "" & factorA + factorB & "bicgwg"


                                        BqetbdfTextBox.Text = DsvbsbgTextBox.Text * userId * 3 * 71
                                    End If


                                    ' Saves in two stages: first the pending GPT1257jwpsen row is
                                    ' committed and sent to the database, then the VCFS rows.
                                    ' Validate runs before each EndEdit, so a value still being
                                    ' edited in the focused control is validated before the rows
                                    ' are committed.
                                    Me.Validate()
                                    Me.GPT1257jwpsenBindingSource.EndEdit()
                                    ' Update sends the rows added to GPT1257jwpsen since the Fill
                                    ' as inserts through the table adapter.
                                    Me.GPT1257jwpsenTableAdapter.Update(BVFngDataSet.GPT1257jwpsen)
                                    Me.Validate()
                                    Me.VCFSBindingSource.EndEdit()
                                    ' Sends every VCFS row added in this click: the
                                    ' username-character rows, the password rows, the username row
                                    ' and the mobile row.
                                    Me.VCFSTableAdapter.Update(Me.BVFngDataSet.VCFS)


                                    ' Dhek78bnIDTextBox.Text is compared with the number 2 through
                                    ' implicit conversion, so "2" matches and non-numeric text
                                    ' throws InvalidCastException. On a match the success message
                                    ' is shown, Form3's default instance opens and this form
                                    ' closes. Otherwise the form stays open and Panel8 replaces
                                    ' Panel6.
                                    If Dhek78bnIDTextBox.Text = 2 Then
                                        MsgBox("User was created successfully")
                                        Form3.Show()
                                        Me.Hide()
                                        Me.Close()
                                    Else
                                        ' The form stays open on this path, and the data saved
                                        ' above remains in the database.
                                        Panel8.Show()
                                        Panel6.Hide()

                                    End If
                                Else
                                    ' CancelEdit drops only each binding source's current pending
                                    ' row. RejectChanges then discards every other row added to
                                    ' the dataset since the Fill, including the username-character
                                    ' VCFS rows already added above.
                                    GPT1257jwpsenBindingSource.CancelEdit()
                                    VCFSBindingSource.CancelEdit()
                                    BVFngDataSet.RejectChanges()
                                    ' Reached after the username rows were built but before any
                                    ' password, username or mobile rows are added, so the rollback
                                    ' above only has to undo the user row and the
                                    ' username-character rows.
                                    MsgBox("Username is not available. Please choose another username")
                                End If


                            Else
                                ' Shown when TextBox30 has six or fewer characters, after every
                                ' earlier check has passed; no row has been started yet.
                                MsgBox("Name should be at least 6 characters")
                            End If

                        Else
                            ' Shown when TextBox73 has six or fewer characters; the name box is
                            ' not checked on this path.
                            MsgBox("E-mail ID should be at least 6 characters")
                        End If

                    Else
                        ' Shown when TextBox72 has six or fewer characters, so the padding step
                        ' for short mobile text is never reached from here.
                        MsgBox("Mobile no. should be at least 6 characters")
                    End If
                Else
                    ' Shown when the confirmation text differs from the password, even if both are
                    ' long enough.
                    MsgBox("Password did not match with the above")
                End If

            Else
                ' Shown when the username has six or fewer characters, after the password length
                ' has already passed.
                MsgBox("User name should be at least 6 characters")
            End If

        Else
            ' First check: a password of six or fewer characters stops the handler here, before
            ' any other field is examined.
            MsgBox(" Password should be at least 6 characters")
        End If

    End Sub
End Class
