Partial Public Class CreateSecProfile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads three dataset tables before any click. The combo boxes and bound text boxes that the
    ''' button handler reads draw on this data, so these fills must finish first or the lookups
    ''' below have nothing to match.
    ''' </summary>
    Private Sub CreateSecProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BOCDTableAdapter.Fill(Me.BVFngDataSet.BOCD)
        Me.VCFSTableAdapter.Fill(Me.BVFngDataSet.VCFS)
        ' GPT1257jwpsen is the table the handler saves first and saves again at the end. The ID
        ' box read after the first save sits alongside its binding source.
        Me.GPT1257jwpsenTableAdapter.Fill(Me.BVFngDataSet.GPT1257jwpsen)
    End Sub

    ''' <summary>
    ''' Builds a new profile. Three checks come first: password length, user name length and
    ''' password confirmation. It then saves the profile row and copies the name and password into
    ''' single-character boxes. Each character becomes a VCFS row through the ComboBox1 lookup. One
    ''' more row holds all name rows joined, and another holds the encoded mobile number. Finally it
    ''' commits VCFS and the profile table and opens the bank account form. A parse or lookup
    ''' failure throws out of the handler, and the first profile save stays written.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' joined is scratch space for the running name text. encodedMobile collects one mapped
        ' character per mobile-number position.
        Dim joined, encodedMobile As String
        ' These are Doubles. nameLeft and passwordLeft count down as characters are copied out.
        ' passwordLeft and mobileLength are also multiplied into text-box values before any
        ' countdown.
        Dim nameLeft, passwordLeft, mobileLength As Double
        Dim index As Integer
        Dim userId As Integer
        ' There are thirty of these locals, x1a to x1z and x2a to x2d. Each starts at 1 and is
        ' reset to 1 again before the numeric parsing further down.
        Dim x1a As Integer = 1
        Dim x1b As Integer = 1
        Dim x1c As Integer = 1
        Dim x1d As Integer = 1
        Dim x1e As Integer = 1
        Dim x1f As Integer = 1
        Dim x1g As Integer = 1
        Dim x1h As Integer = 1
        Dim x1i As Integer = 1
        Dim x1j As Integer = 1
        Dim x1k As Integer = 1
        Dim x1l As Integer = 1
        Dim x1m As Integer = 1
        Dim x1n As Integer = 1
        Dim x1o As Integer = 1
        Dim x1p As Integer = 1
        Dim x1q As Integer = 1
        Dim x1r As Integer = 1
        Dim x1s As Integer = 1
        Dim x1t As Integer = 1
        Dim x1u As Integer = 1
        Dim x1v As Integer = 1
        Dim x1w As Integer = 1
        Dim x1x As Integer = 1
        Dim x1y As Integer = 1
        Dim x1z As Integer = 1
        Dim x2a As Integer = 1
        Dim x2b As Integer = 1
        Dim x2c As Integer = 1
        Dim x2d As Integer = 1
        ' encodedName gathers the full row text of every name character, in name order. It is
        ' saved as its own row after the first two password characters.
        Dim encodedName As String
        ' These scratch values are reused by every per-character block. xf2 and xg2 pick a
        ' position inside the lookup value, and nh2 and nxc2 hold that value. xe2 and xq2 hold the
        ' number from DidhvidTextBox, and xy2 the number derived from it for the row text.
        Dim xe2 As Integer
        Dim xf2 As Integer
        Dim xg2 As Integer
        Dim nh2 As String
        Dim xq2 As Integer
        ' number and scaledNumber are reused. Inside the mobile loop they come from VndoveTextBox,
        ' and after the loop from ComboBox3.
        Dim number As Integer
        Dim currentChar As String
        Dim scaledNumber As Integer
        ' mobileMap holds ComboBox4's value for the current mobile character. mappedMobileChar
        ' holds the single character taken from it.
        Dim mobileMap As String
        Dim mappedMobileChar As String
        Dim nxc2 As String
        Dim xy2 As Integer
        ' The checks run in this order, so a short password is reported before a short name. The
        ' confirmation is compared only when both lengths pass. TextLength over 5 means at least
        ' six characters.
        If Me.txtP.TextLength > 5 Then
            If Me.txtName.TextLength > 5 Then
                ' TextBox71 must equal txtP exactly; the comparison is case-sensitive string
                ' equality.
                If Me.TextBox71.Text = Me.txtP.Text Then
                    ' The status is set before the first Update below, so the value is already in
                    ' place when the profile table is first written.
                    Me.ComboBox6.Text = "Active"
                    ' The lengths are taken before any padding of the mobile box. mobileLength is
                    ' replaced below when padding happens.
                    nameLeft = Me.txtName.TextLength()
                    passwordLeft = Me.txtP.TextLength()
                    mobileLength = Me.TextBox72.TextLength()

                    ' A mobile number shorter than six characters is padded. A ten-character
                    ' filler is appended and the result is cut to eight, so "123" becomes "123"
                    ' followed by the filler's first five characters. An empty box becomes the
                    ' filler's first eight characters.
                    If mobileLength < 6 Then
                        Dim paddedMobile As String = Me.TextBox72.Text & "tthsvcvajv"
                        ' The padded text is written back into TextBox72. The mobile encoding loop
                        ' later reads that box, so it walks all eight characters.
                        Me.TextBox72.Text = paddedMobile.Substring(0, 8)
                        mobileLength = 8
                    End If
                    ' The Double products are turned into text on assignment. An 8-character
                    ' password gives 8 * 325 = 2600, and a padded mobile gives 8 * 916 = 7328. A
                    ' mobile of six or more characters keeps its real length, so 10 characters
                    ' gives 10 * 916 = 9160.
                    Me.BjvbjbfdjgTextBox.Text = passwordLeft * 325
                    Me.BjcbjbfjTextBox.Text = mobileLength * 916
                    ' Validate pushes the focused control's pending edit. EndEdit then commits the
                    ' current profile row in the binding source, and Update writes the table. This
                    ' first save happens before any character rows are built.
                    Me.Validate()
                    Me.GPT1257jwpsenBindingSource.EndEdit()
                    Me.GPT1257jwpsenTableAdapter.Update(Me.BVFngDataSet.GPT1257jwpsen)
                    ' The ID is read only after the first save, so it is whatever the ID box shows
                    ' once that Update has run. Every later multiplier uses it. Integer.Parse
                    ' throws on an empty or non-integer box, which ends the handler after the
                    ' profile row is already saved.
                    userId = Integer.Parse(Me.Dhek78bnIDTextBox.Text)
                    ' Copies the name into TextBox1 to TextBox10, one character per box, while
                    ' characters remain. nameLeft counts down, so a 7-character name fills
                    ' TextBox1 to TextBox7 and stops. A name longer than ten characters gives only
                    ' its first ten. Boxes past the name's length are not cleared here and keep
                    ' whatever text they already held.
                    If nameLeft <> 0 Then
                        Me.TextBox1.Text = Me.txtName.Text(0)
                        nameLeft -= 1
                    End If
                    If nameLeft <> 0 Then
                        Me.TextBox2.Text = Me.txtName.Text(1)
                        nameLeft -= 1
                    End If
                    If nameLeft <> 0 Then
                        Me.TextBox3.Text = Me.txtName.Text(2)
                        nameLeft -= 1
                    End If
                    If nameLeft <> 0 Then
                        Me.TextBox4.Text = Me.txtName.Text(3)
                        nameLeft -= 1
                    End If
                    If nameLeft <> 0 Then
                        Me.TextBox5.Text = Me.txtName.Text(4)
                        nameLeft -= 1
                    End If
                    If nameLeft <> 0 Then
                        Me.TextBox6.Text = Me.txtName.Text(5)
                        nameLeft -= 1
                    End If
                    If nameLeft <> 0 Then
                        Me.TextBox7.Text = Me.txtName.Text(6)
                        nameLeft -= 1
                    End If
                    If nameLeft <> 0 Then
                        Me.TextBox8.Text = Me.txtName.Text(7)
                        nameLeft -= 1
                    End If
                    If nameLeft <> 0 Then
                        Me.TextBox9.Text = Me.txtName.Text(8)
                        nameLeft -= 1
                    End If
                    ' This is the tenth and last name box. Since at least six characters are
                    ' required, TextBox1 to TextBox6 always hold a character by this point.
                    If nameLeft <> 0 Then
                        Me.TextBox10.Text = Me.txtName.Text(9)
                        nameLeft -= 1
                    End If

                    ' The password follows the same countdown across TextBox51 to TextBox70, up to
                    ' twenty characters. A 6-character password fills TextBox51 to TextBox56.
                    passwordLeft = Me.txtP.TextLength()
                    If passwordLeft <> 0 Then
                        Me.TextBox51.Text = Me.txtP.Text(0)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox52.Text = Me.txtP.Text(1)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox53.Text = Me.txtP.Text(2)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox54.Text = Me.txtP.Text(3)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox55.Text = Me.txtP.Text(4)
                        passwordLeft -= 1
                    End If
                    ' The password has at least six characters, so TextBox51 to TextBox56 always
                    ' get a character. From here on a box is filled only for longer passwords.
                    If passwordLeft <> 0 Then
                        Me.TextBox56.Text = Me.txtP.Text(5)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox57.Text = Me.txtP.Text(6)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox58.Text = Me.txtP.Text(7)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox59.Text = Me.txtP.Text(8)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox60.Text = Me.txtP.Text(9)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox61.Text = Me.txtP.Text(10)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox62.Text = Me.txtP.Text(11)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox63.Text = Me.txtP.Text(12)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox64.Text = Me.txtP.Text(13)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox65.Text = Me.txtP.Text(14)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox66.Text = Me.txtP.Text(15)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox67.Text = Me.txtP.Text(16)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox68.Text = Me.txtP.Text(17)
                        passwordLeft -= 1
                    End If
                    If passwordLeft <> 0 Then
                        Me.TextBox69.Text = Me.txtP.Text(18)
                        passwordLeft -= 1
                    End If
                    ' This is the twentieth box. With 21 or more characters, passwordLeft is still
                    ' above zero here, and the remaining characters are not stored in any box.
                    If passwordLeft <> 0 Then
                        Me.TextBox70.Text = Me.txtP.Text(19)
                        passwordLeft -= 1
                    End If

                    ' All thirty are set back to the default of 1. A box without numeric text
                    ' leaves its variable at 1.
                    x1a = 1
                    x1b = 1
                    x1c = 1
                    x1d = 1
                    x1e = 1
                    x1f = 1
                    x1g = 1
                    x1h = 1
                    x1i = 1
                    x1j = 1
                    x1k = 1
                    x1l = 1
                    x1m = 1
                    x1n = 1
                    x1o = 1
                    x1p = 1
                    x1q = 1
                    x1r = 1
                    x1s = 1
                    x1t = 1
                    x1u = 1
                    x1v = 1
                    x1w = 1
                    x1x = 1
                    x1y = 1
                    x1z = 1
                    x2a = 1
                    x2b = 1
                    x2c = 1
                    x2d = 1

                    ' For each of TextBox1 to TextBox26 in turn, IsNumeric decides whether the
                    ' box's text is parsed as an integer into the matching variable. A name
                    ' character such as "7" gives 7, and a letter keeps 1.
                    If IsNumeric(Me.TextBox1.Text) Then
                        x1a = Integer.Parse(Me.TextBox1.Text)
                    End If

                    If IsNumeric(Me.TextBox2.Text) Then
                        x1b = Integer.Parse(Me.TextBox2.Text)
                    End If

                    If IsNumeric(Me.TextBox3.Text) Then
                        x1c = Integer.Parse(Me.TextBox3.Text)
                    End If

                    If IsNumeric(Me.TextBox4.Text) Then
                        x1d = Integer.Parse(Me.TextBox4.Text)
                    End If

                    If IsNumeric(Me.TextBox5.Text) Then
                        x1e = Integer.Parse(Me.TextBox5.Text)
                    End If

                    If IsNumeric(Me.TextBox6.Text) Then
                        x1f = Integer.Parse(Me.TextBox6.Text)
                    End If

                    If IsNumeric(Me.TextBox7.Text) Then
                        x1g = Integer.Parse(Me.TextBox7.Text)
                    End If

                    If IsNumeric(Me.TextBox8.Text) Then
                        x1h = Integer.Parse(Me.TextBox8.Text)
                    End If

                    If IsNumeric(Me.TextBox9.Text) Then
                        x1i = Integer.Parse(Me.TextBox9.Text)
                    End If

                    If IsNumeric(Me.TextBox10.Text) Then
                        x1j = Integer.Parse(Me.TextBox10.Text)
                    End If

                    ' This handler never writes TextBox11 to TextBox26. Their values here depend
                    ' only on what those boxes already hold.
                    If IsNumeric(Me.TextBox11.Text) Then
                        x1k = Integer.Parse(Me.TextBox11.Text)
                    End If

                    If IsNumeric(Me.TextBox12.Text) Then
                        x1l = Integer.Parse(Me.TextBox12.Text)
                    End If

                    If IsNumeric(Me.TextBox13.Text) Then
                        x1m = Integer.Parse(Me.TextBox13.Text)
                    End If

                    If IsNumeric(Me.TextBox14.Text) Then
                        x1n = Integer.Parse(Me.TextBox14.Text)
                    End If

                    If IsNumeric(Me.TextBox15.Text) Then
                        x1o = Integer.Parse(Me.TextBox15.Text)
                    End If

                    If IsNumeric(Me.TextBox16.Text) Then
                        x1p = Integer.Parse(Me.TextBox16.Text)
                    End If

                    If IsNumeric(Me.TextBox17.Text) Then
                        x1q = Integer.Parse(Me.TextBox17.Text)
                    End If

                    If IsNumeric(Me.TextBox18.Text) Then
                        x1r = Integer.Parse(Me.TextBox18.Text)
                    End If

                    If IsNumeric(Me.TextBox19.Text) Then
                        x1s = Integer.Parse(Me.TextBox19.Text)
                    End If

                    If IsNumeric(Me.TextBox20.Text) Then
                        x1t = Integer.Parse(Me.TextBox20.Text)
                    End If

                    If IsNumeric(Me.TextBox21.Text) Then
                        x1u = Integer.Parse(Me.TextBox21.Text)
                    End If

                    If IsNumeric(Me.TextBox22.Text) Then
                        x1v = Integer.Parse(Me.TextBox22.Text)
                    End If

                    If IsNumeric(Me.TextBox23.Text) Then
                        x1w = Integer.Parse(Me.TextBox23.Text)
                    End If

                    If IsNumeric(Me.TextBox24.Text) Then
                        x1x = Integer.Parse(Me.TextBox24.Text)
                    End If

                    If IsNumeric(Me.TextBox25.Text) Then
                        x1y = Integer.Parse(Me.TextBox25.Text)
                    End If

                    If IsNumeric(Me.TextBox26.Text) Then
                        x1z = Integer.Parse(Me.TextBox26.Text)
                    End If

                    ' The strings start empty for each click, so encodedName holds only rows
                    ' produced by this run.
                    joined = ""
                    encodedMobile = ""
                    encodedName = ""
                    Dim keyChar As String = "aa"
                    ' Turns the first name character into a VCFS row. Setting ComboBox1.Text to
                    ' the character selects the matching list entry. VevieTextBox then gives a
                    ' number whose third, rounded to a whole number by the Integer assignment,
                    ' indexes into the selected value. For example, Vevie "8" gives 8 / 3 = 2.67,
                    ' stored as 3, so the fourth character of the value goes to ComboBox2.
                    If Me.TextBox1.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox1.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        ' If the character matches no list entry, SelectedValue is Nothing and
                        ' ToString throws. An index at or past the end of the value also throws on
                        ' the next line.
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        ' xe2 and xq2 both come from DidhvidTextBox. With "7" there, xy2 = 7 * 7 -
                        ' 25 = 24 and the sum placed in the row is 14.
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        ' nxc2 is a second read of the same selected value as nh2, so that value
                        ' appears twice in the row text.
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25

                        ' AddNew starts a new row in the VCFS binding source. The values written
                        ' into the boxes right after it belong to that row.
                        Me.VCFSBindingSource.AddNew()
                        ' The row text puts xy2, the selected value, the same value again and xe2
                        ' + xq2 between fixed markers. The + is evaluated before the &, so the two
                        ' numbers are added first, giving 14 rather than "77".
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        ' The first name character alone fills this box with userId * 313, so
                        ' userId 5 gives 1565. Every other character row uses the DsvbsbgTextBox
                        ' product instead.
                        Me.BqetbdfTextBox.Text = userId * 313

                        ' The finished row text is appended to encodedName. After all name blocks
                        ' it holds every name row's text back to back, in name order.
                        joined = encodedName & "" & Me.VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    ' The second name character goes through the same steps as the first. Only the
                    ' number in BqetbdfTextBox is worked out differently.
                    If Me.TextBox2.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox2.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        ' DsvbsbgTextBox text is converted to a number for the product, and the
                        ' result is turned back into text. With "2" there and userId 5, the box
                        ' gets 2 * 5 * 3 * 71 = 2130. Non-numeric text in that box throws here.
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71

                        joined = encodedName & "" & Me.VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    ' Third name character. This block and those for TextBox4 to TextBox10 run
                    ' only when the box holds text. An empty box adds no row and nothing to
                    ' encodedName.
                    If Me.TextBox3.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox3.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71

                        joined = encodedName & "" & Me.VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    ' Fourth name character, built the same way and appended to encodedName.
                    If Me.TextBox4.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox4.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71

                        joined = encodedName & "" & Me.VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    ' Fifth name character, built the same way and appended to encodedName.
                    If Me.TextBox5.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox5.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71

                        joined = encodedName & "" & Me.VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    ' Sixth name character. Six characters are required, so this block runs for
                    ' any name that reached this point.
                    If Me.TextBox6.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox6.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71

                        joined = encodedName & "" & Me.VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    ' Seventh name character. Its box is filled by this click only for names of
                    ' seven or more characters.
                    If Me.TextBox7.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox7.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71

                        joined = encodedName & "" & Me.VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    ' Eighth name character, built the same way and appended to encodedName.
                    If Me.TextBox8.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox8.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71

                        joined = encodedName & "" & Me.VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    ' Ninth name character, built the same way and appended to encodedName.
                    If Me.TextBox9.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox9.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71

                        joined = encodedName & "" & Me.VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    ' Tenth name character and the last name block. Characters past the tenth
                    ' never reach a box, so they never produce a row.
                    If Me.TextBox10.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox10.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71

                        joined = encodedName & "" & Me.VfvfTextBox.Text
                        encodedName = joined.ToString()
                    End If

                    ' First password character. It becomes a row the same way as the name
                    ' characters but is not added to encodedName. This block alone also writes
                    ' JdbjfbsdjfTextBox as Dsvbsbg * userId * 13 * 97. With 2 and 5 that is 2 * 5
                    ' * 1261 = 12610.
                    If Me.TextBox51.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox51.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                        Me.JdbjfbsdjfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 13 * 97
                    End If

                    ' Second password character. Same row construction, without the extra box.
                    If Me.TextBox52.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox52.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' After the first two password rows comes one row holding the joined name text
                    ' from encodedName. Its VeggvdTextBox gets a fixed marker that differs from
                    ' the mobile row's marker.
                    Me.VCFSBindingSource.AddNew()
                    Me.VfvfTextBox.Text = encodedName.ToString()
                    Me.VeggvdTextBox.Text = "vhdvhvhdvhdcjbjbdv"

                    ' Encodes the mobile number one position at a time, and spaces pass through
                    ' unchanged. Any other character selects an entry in ComboBox4, whose value
                    ' supplies the character at that same position. For "12345678", the third step
                    ' looks up "3" and takes character index 2 of that entry's value. A value
                    ' shorter than the mobile number throws once the position passes its end.
                    encodedMobile = ""
                    For index = 0 To Me.TextBox72.TextLength() - 1
                        currentChar = Me.TextBox72.Text(index)
                        If currentChar = " " Then
                            encodedMobile = encodedMobile & " "
                        Else
                            Me.ComboBox4.Text = currentChar
                            ' CInt converts the VndoveTextBox text, rounding if needed, and throws
                            ' on non-numeric text. scaledNumber is overwritten after the loop.
                            number = CInt(Me.VndoveTextBox.Text)
                            scaledNumber = number / 7
                            ' SelectedValue is an Object converted to String here. With no
                            ' matching entry it is Nothing, and the Chars call below throws.
                            mobileMap = Me.ComboBox4.SelectedValue
                            mappedMobileChar = mobileMap.Chars(index)
                            encodedMobile = encodedMobile & "" & mappedMobileChar
                        End If
                    Next

                    ' ComboBox3's selected value sets the number for the mobile row. With 4
                    ' selected, 4 * 11 * 213 = 9372 is written between fixed markers, ahead of the
                    ' encoded mobile text.
                    number = CInt(Me.ComboBox3.SelectedValue)
                    scaledNumber = number * 11 * 213
                    ' One row carries both the scaled number and the whole encoded mobile string.
                    Me.VCFSBindingSource.AddNew()
                    Me.VfvfTextBox.Text = "!*^D*Ehv9." & scaledNumber & ".?##bfg" & encodedMobile & "*E%%%%56!5*&("
                    Me.VeggvdTextBox.Text = "GSteogivbfvvdivs"
                    ' With Dsvbsbg 2, userId 5 and number 4, BqetbdfTextBox gets 2 * 5 * 4 * 3 *
                    ' 71 = 8520. BdvdshvhTextBox gets 2 * 5 * 19247 = 192470.
                    Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * number * 3 * 71
                    Me.BdvdshvhTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 19247

                    ' The third to twentieth password characters produce their rows after the
                    ' mobile row, each only when its box holds text. VCFS rows therefore come in
                    ' this order: name rows, two password rows, the joined-name row, the mobile
                    ' row, then the rest of the password.
                    If Me.TextBox53.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox53.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' Fourth password character, same row construction as the third.
                    If Me.TextBox54.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox54.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' Fifth password character, same row construction as the third.
                    If Me.TextBox55.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox55.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' Sixth password character. Six are required, so this box always holds text
                    ' from this click.
                    If Me.TextBox56.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox56.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' Seventh password character. Its box is filled by this click only for
                    ' passwords of seven or more characters.
                    If Me.TextBox57.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox57.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' Eighth password character, built like the others when its box holds text.
                    If Me.TextBox58.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox58.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    If Me.TextBox59.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox59.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' Tenth password character, built like the others when its box holds text.
                    If Me.TextBox60.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox60.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    If Me.TextBox61.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox61.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' Twelfth password character, built like the others when its box holds text.
                    If Me.TextBox62.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox62.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    If Me.TextBox63.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox63.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' Fourteenth password character, built like the others when its box holds
                    ' text.
                    If Me.TextBox64.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox64.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    If Me.TextBox65.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox65.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' Sixteenth password character, built like the others when its box holds text.
                    If Me.TextBox66.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox66.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    If Me.TextBox67.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox67.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' Eighteenth password character, built like the others when its box holds
                    ' text.
                    If Me.TextBox68.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox68.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    If Me.TextBox69.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox69.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' Twentieth and last password character. Any characters after it were never
                    ' copied to a box, so they produce no row.
                    If Me.TextBox70.Text <> "" Then
                        Me.ComboBox1.Text = Me.TextBox70.Text
                        xf2 = Integer.Parse(Me.VevieTextBox.Text)
                        xg2 = xf2 / 3
                        nh2 = Me.ComboBox1.SelectedValue.ToString
                        keyChar = nh2.Chars(xg2)
                        xe2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        Me.ComboBox2.Text = keyChar
                        xq2 = Integer.Parse(Me.DidhvidTextBox.Text)
                        nxc2 = Me.ComboBox1.SelectedValue.ToString
                        xy2 = xe2 * xq2 - 25
                        Me.VCFSBindingSource.AddNew()
                        Me.VfvfTextBox.Text = "#t7vd(bgd^" & xy2 & "" & nh2 & "fdhjhfjgh" & nxc2 & "" & xe2 + xq2 & "bicgwg"
                        Me.BqetbdfTextBox.Text = Me.DsvbsbgTextBox.Text * userId * 3 * 71
                    End If

                    ' This is the second save. All VCFS rows added above are committed and written
                    ' in one Update. The profile table is then committed and updated again, so
                    ' changes made to its row after the first save reach the database as well.
                    Me.Validate()
                    Me.VCFSBindingSource.EndEdit()
                    Me.VCFSTableAdapter.Update(Me.BVFngDataSet.VCFS)
                    Me.GPT1257jwpsenBindingSource.EndEdit()
                    Me.GPT1257jwpsenTableAdapter.Update(Me.BVFngDataSet.GPT1257jwpsen)
                    ' Success is reported only after both Updates return. An exception in either
                    ' one skips the message and the switch of forms.
                    MsgBox("Profile was created successfully")
                    ' Opens AddBankAc through its default instance, then hides and closes this
                    ' form.
                    AddBankAc.Show()
                    Me.Hide()
                    Me.Close()
                Else
                    ' Confirmation mismatch. Every save sits inside the matching branch, so this
                    ' click has written nothing yet.
                    MsgBox("Password did not match with the above")
                End If
            Else

                ' The name is shorter than six characters. The password length already passed, and
                ' nothing has been saved.
                MsgBox("User name should be at least 6 characters")
            End If
        Else
            ' The password is shorter than six characters. This check comes first, so it is the
            ' only message shown even when the name is also too short.
            MsgBox(" Password should be at least 6 characters")
        End If
    End Sub
End Class
