Partial Public Class AddBankAc
    Inherits Form

    ''' <summary>
    ''' Handles Button5 and runs the whole save for one web account. It checks that the password was
    ''' typed the same twice, then saves the account row to GPT1257jwpsen. Next it splits the name,
    ''' PIN and password into single characters and adds one VCFS item per character, plus one item
    ''' holding the joined name text and one fixed item. Finally it saves VCFS and Sdnwqi and clears
    ''' the form. The steps run strictly in this order, so an exception part way leaves earlier
    ''' saves in place and later ones undone.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Copies the entry boxes into the boxes the rest of the method reads. TextBox30 must be
        ' set here, before it is copied on to EfbwefTextBox; otherwise EfbwefTextBox would get the
        ' value left from the previous save.
        TextBox30.Text = TextBox29.Text
        txtName.Text = TextBox75.Text
        txtP.Text = TextBox76.Text
        TextBox71.Text = TextBox74.Text
        EfbwefTextBox.Text = TextBox30.Text
        ' Anything is saved only when the confirmation copy in TextBox71 equals the password in
        ' txtP. On a mismatch, control goes straight to the message in the Else branch and no
        ' table is updated.
        If TextBox71.Text = txtP.Text Then
            ' TextBox72 always gets this same eight-character literal, so profilePasswordLength,
            ' read from it below, is 8 on every save.
            TextBox72.Text = "vegwwefs"
            ' An empty PIN is replaced by a fixed four-character default and the log box is set to
            ' None. The empty entry therefore passes the length check below instead of being
            ' rejected.
            If TextBox73.Text = "" Then
                TextBox73.Text = "9475"
                Logefg5egTextBox.Text = "None"
            End If
            ' Rejects PINs of one to three characters and leaves the method before any table is
            ' updated. The check also ensures that the four fixed index reads of TextBox73 further
            ' down always find a character.
            If TextBox73.TextLength < 4 Then
                MsgBox("PIN should be at least 4 characters")
                Exit Sub
            End If


            ' Set later from HitfgTextBox; it is a factor in every Bqetbdf value computed per
            ' character.
            Dim hitfg As Integer

            ' encodedName collects the Vfvf texts of the name characters only, and joined is the
            ' temporary used for each append. Both are set to empty strings before the first
            ' append.
            Dim encodedName As String = Nothing
            Dim joined As String = Nothing
            ' These counters hold whole character counts but are typed Double, which is why they
            ' are compared with 0.0 below.
            Dim nameLeft As Double
            Dim passwordLeft As Double
            Dim profilePasswordLength As Double

            ' Each length is scaled by its own constant and written as text through VB's implicit
            ' conversion. For a five-character name, En6gep gets 5 * 513 = 2565. For an
            ' eight-character password, Dbjfbjdsf gets 8 * 817 = 6536. Csaco always gets 8 * 916 =
            ' 7328.
            nameLeft = txtName.TextLength
            passwordLeft = txtP.TextLength
            profilePasswordLength = TextBox72.TextLength
            En6gepTextBox.Text = nameLeft * 513
            DbjfbjdsfTextBox.Text = passwordLeft * 817
            CsacoTextBox.Text = profilePasswordLength * 916

            ' Validate pushes pending control edits into their data sources. EndEdit then commits
            ' the current GPT1257jwpsen row, and Update writes the table's changes to the
            ' database. This save comes before any character processing, so the account row is
            ' stored even if a later step throws.
            Validate()
            Me.GPT1257jwpsenBindingSource.EndEdit()
            Me.GPT1257jwpsenTableAdapter.Update(Me.BVFngDataSet.GPT1257jwpsen)


            Dim userId As Integer
            ' userId is a factor in every Bqetbdf value. The same ID text is later written to
            ' Wtgonvltg. Integer.Parse throws if Dhek78bnIDTextBox is empty or not a whole number,
            ' and by then GPT1257jwpsen has already been saved.
            userId = Integer.Parse(Dhek78bnIDTextBox.Text)

            ' Clears the ten name slots and the twenty password slots. Each per-character block
            ' below runs only when its slot is non-empty, so clearing stops characters from a
            ' longer earlier value being processed again. TextBox11 to TextBox14 are not listed
            ' because they are always overwritten from the PIN.
            For Each box As TextBox In {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10,
                                        TextBox51, TextBox52, TextBox53, TextBox54, TextBox55, TextBox56, TextBox57, TextBox58, TextBox59, TextBox60,
                                        TextBox61, TextBox62, TextBox63, TextBox64, TextBox65, TextBox66, TextBox67, TextBox68, TextBox69, TextBox70}
                box.Text = ""
            Next
            ' Spreads the name over TextBox1 to TextBox10, one character each. nameLeft counts
            ' down so no index past the end of the name is read. For "Anna", TextBox1 to TextBox4
            ' get A, n, n, a and TextBox5 to TextBox10 stay empty.
            If nameLeft <> 0.0 Then
                TextBox1.Text = txtName.Text(0)
                nameLeft = nameLeft - 1
            End If

            If nameLeft <> 0.0 Then
                TextBox2.Text = txtName.Text(1)
                nameLeft = nameLeft - 1
            End If

            If nameLeft <> 0.0 Then
                TextBox3.Text = txtName.Text(2)
                nameLeft = nameLeft - 1
            End If

            If nameLeft <> 0.0 Then
                TextBox4.Text = txtName.Text(3)
                nameLeft = nameLeft - 1
            End If

            If nameLeft <> 0.0 Then
                TextBox5.Text = txtName.Text(4)
                nameLeft = nameLeft - 1
            End If

            If nameLeft <> 0.0 Then
                TextBox6.Text = txtName.Text(5)
                nameLeft = nameLeft - 1
            End If

            If nameLeft <> 0.0 Then
                TextBox7.Text = txtName.Text(6)
                nameLeft = nameLeft - 1
            End If

            If nameLeft <> 0.0 Then
                TextBox8.Text = txtName.Text(7)
                nameLeft = nameLeft - 1
            End If

            If nameLeft <> 0.0 Then
                TextBox9.Text = txtName.Text(8)
                nameLeft = nameLeft - 1
            End If

            ' Tenth and last name slot. Characters after the tenth never get a slot, so they
            ' produce no VCFS item and do not reach encodedName.
            If nameLeft <> 0.0 Then
                TextBox10.Text = txtName.Text(9)
                nameLeft = nameLeft - 1
            End If


            ' Puts the first four PIN characters into TextBox11 to TextBox14. The length check
            ' above guarantees indexes 0 to 3 exist. Characters after the fourth are not placed
            ' anywhere.
            TextBox11.Text = TextBox73.Text(0)
            TextBox12.Text = TextBox73.Text(1)
            TextBox13.Text = TextBox73.Text(2)
            TextBox14.Text = TextBox73.Text(3)


            ' Restarts the countdown from the full length of txtP for the password split.
            passwordLeft = txtP.TextLength

            ' Spreads the password over TextBox51 to TextBox70 in the same way, up to twenty
            ' characters. For an eight-character password, TextBox51 to TextBox58 are filled and
            ' TextBox59 to TextBox70 stay empty.
            If passwordLeft <> 0.0 Then
                TextBox51.Text = txtP.Text(0)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox52.Text = txtP.Text(1)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox53.Text = txtP.Text(2)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox54.Text = txtP.Text(3)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox55.Text = txtP.Text(4)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox56.Text = txtP.Text(5)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox57.Text = txtP.Text(6)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox58.Text = txtP.Text(7)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox59.Text = txtP.Text(8)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox60.Text = txtP.Text(9)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox61.Text = txtP.Text(10)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox62.Text = txtP.Text(11)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox63.Text = txtP.Text(12)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox64.Text = txtP.Text(13)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox65.Text = txtP.Text(14)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox66.Text = txtP.Text(15)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox67.Text = txtP.Text(16)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox68.Text = txtP.Text(17)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox69.Text = txtP.Text(18)
                passwordLeft = passwordLeft - 1
            End If

            If passwordLeft <> 0.0 Then
                TextBox70.Text = txtP.Text(19)
                passwordLeft = passwordLeft - 1
            End If

            ' Each of these locals starts at 1 below, except r and t, which keep the Integer
            ' default 0. Each is replaced by the number in its slot only when that slot holds a
            ' number.
            Dim dfs As Integer
            Dim asd As Integer
            Dim dsf As Integer

            Dim r As Integer
            Dim t As Integer
            Dim tr As Integer
            Dim tyr As Integer
            Dim st As Integer
            Dim tg2 As Integer
            Dim sdf As Integer
            Dim hy7 As Integer
            Dim seq As Integer
            Dim ste8 As Integer
            Dim sgpa8g2 As Integer
            Dim by8a8g2 As Integer
            Dim pha8g2 As Integer
            Dim ptha8g2 As Integer
            Dim spa7 As Integer
            Dim ra8 As Integer
            Dim vra8 As Integer
            Dim ora8 As Integer
            Dim ola8 As Integer
            Dim tgv8 As Integer
            Dim ugv8 As Integer

            Dim pa8 As Integer
            Dim wp8 As Integer
            Dim bya8 As Integer
            Dim hj8 As Integer

            Dim asik As Integer
            Dim bnik As Integer
            Dim cgdrIK As Integer

            Dim eti As Integer
            eti = 1
            dfs = 1
            asd = 1
            dsf = 1
            tr = 1
            tyr = 1
            st = 1
            tg2 = 1
            sdf = 1
            hy7 = 1
            seq = 1
            ste8 = 1
            sgpa8g2 = 1
            by8a8g2 = 1
            pha8g2 = 1
            ptha8g2 = 1
            spa7 = 1
            ra8 = 1
            vra8 = 1
            ora8 = 1
            ola8 = 1
            tgv8 = 1
            ugv8 = 1

            pa8 = 1
            wp8 = 1
            bya8 = 1
            hj8 = 1

            asik = 1
            bnik = 1
            cgdrIK = 1


            ' IsNumeric decides this per slot. If TextBox1 holds "7", eti becomes 7. A letter or
            ' an empty slot leaves eti at 1. Every slot read below works the same way, each into
            ' its own local.
            If IsNumeric(TextBox1.Text) Then
                eti = Integer.Parse(TextBox1.Text)
            End If

            If IsNumeric(TextBox2.Text) Then
                dfs = Integer.Parse(TextBox2.Text)
            End If

            If IsNumeric(TextBox3.Text) Then
                asd = Integer.Parse(TextBox3.Text)
            End If

            If IsNumeric(TextBox4.Text) Then
                dsf = Integer.Parse(TextBox4.Text)
            End If

            If IsNumeric(TextBox5.Text) Then
                r = Integer.Parse(TextBox5.Text)
            End If

            If IsNumeric(TextBox6.Text) Then
                t = Integer.Parse(TextBox6.Text)
            End If

            If IsNumeric(TextBox7.Text) Then
                tr = Integer.Parse(TextBox7.Text)
            End If

            If IsNumeric(TextBox8.Text) Then
                tyr = Integer.Parse(TextBox8.Text)
            End If

            If IsNumeric(TextBox9.Text) Then
                st = Integer.Parse(TextBox9.Text)
            End If

            If IsNumeric(TextBox10.Text) Then
                tg2 = Integer.Parse(TextBox10.Text)
            End If

            If IsNumeric(TextBox11.Text) Then
                sdf = Integer.Parse(TextBox11.Text)
            End If

            If IsNumeric(TextBox12.Text) Then
                hy7 = Integer.Parse(TextBox12.Text)
            End If

            If IsNumeric(TextBox13.Text) Then
                seq = Integer.Parse(TextBox13.Text)
            End If

            If IsNumeric(TextBox14.Text) Then
                ste8 = Integer.Parse(TextBox14.Text)
            End If

            ' TextBox15 to TextBox26 are not among the boxes this method fills or clears, so the
            ' values read here are whatever those boxes held before the click.
            If IsNumeric(TextBox15.Text) Then
                sgpa8g2 = Integer.Parse(TextBox15.Text)
            End If

            If IsNumeric(TextBox16.Text) Then
                by8a8g2 = Integer.Parse(TextBox16.Text)
            End If

            If IsNumeric(TextBox17.Text) Then
                pha8g2 = Integer.Parse(TextBox17.Text)
            End If

            If IsNumeric(TextBox18.Text) Then
                ptha8g2 = Integer.Parse(TextBox18.Text)
            End If

            If IsNumeric(TextBox19.Text) Then
                spa7 = Integer.Parse(TextBox19.Text)
            End If

            If IsNumeric(TextBox20.Text) Then
                ra8 = Integer.Parse(TextBox20.Text)
            End If

            If IsNumeric(TextBox21.Text) Then
                vra8 = Integer.Parse(TextBox21.Text)
            End If

            If IsNumeric(TextBox22.Text) Then
                ora8 = Integer.Parse(TextBox22.Text)
            End If

            If IsNumeric(TextBox23.Text) Then
                ola8 = Integer.Parse(TextBox23.Text)
            End If

            If IsNumeric(TextBox24.Text) Then
                tgv8 = Integer.Parse(TextBox24.Text)
            End If

            If IsNumeric(TextBox25.Text) Then
                ugv8 = Integer.Parse(TextBox25.Text)
            End If

            If IsNumeric(TextBox26.Text) Then
                pa8 = Integer.Parse(TextBox26.Text)
            End If

            ' Parsed without an IsNumeric check, so a non-numeric HitfgTextBox throws here. At
            ' that point the account row is saved but no VCFS item has been added yet.
            hitfg = Integer.Parse(HitfgTextBox.Text)
            encodedName = ""
            joined = ""
            Dim etvue As String
            ' etvue starts as a fixed two-character string. Every lookup block that runs replaces
            ' it with a single character.
            etvue = "aa"

            ' Working values for the per-character blocks. Apart from encodedName and the dsvbsbg
            ' read in the first block, every block sets these values before reading them, so no
            ' value carries from one block to the next.
            Dim pavitr As String
            Dim vevie As Integer
            Dim didhvid As Integer
            Dim number As String
            Dim olaohv As Integer
            Dim dsvbsbg As Integer
            Dim auhnjuey As Integer
            Dim dhvid As Integer

            ' First name character. Setting ComboBox4.Text selects the list item whose text
            ' matches the character, and the block then reads VevieTextBox,
            ' ComboBox4.SelectedValue and DidhvidTextBox. If no item matches, SelectedValue is
            ' Nothing and ToString throws, so every character handled here must exist in
            ' ComboBox4's list.
            If (TextBox1.Text <> "") Then
                ComboBox4.Text = TextBox1.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                ' VB's / divides as floating point, and storing the result in an Integer rounds to
                ' the nearest whole number. So vevie 4 gives 1 (from 1.33), vevie 5 gives 2 (from
                ' 1.67) and vevie 9 gives 3.
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                ' olaohv is a zero-based index into pavitr, and the lookup throws if it is not
                ' less than pavitr's length. For pavitr "WXYZ" and vevie 5, etvue becomes "Y".
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                ' Read from the same DidhvidTextBox as didhvid, but after ComboBox2.Text has been
                ' set to the chosen character.
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                ' number comes from ComboBox1's current selection, and that selection must exist
                ' or ToString throws.
                number = ComboBox1.SelectedValue.ToString()
                ' With didhvid and dhvid both 6, auhnjuey is 6 * 6 - 25 = 11, and the sum written
                ' into the text below is 12. VB checks Integer arithmetic for overflow by default,
                ' so very large values throw OverflowException.
                auhnjuey = didhvid * dhvid - 25

                ' AddNew appends a new VCFS item and makes it the current position of
                ' VCFSBindingSource. The Vfvf and Bqetbdf values are written right after, while
                ' that item is current. Every block adds its own item, so items are added in the
                ' order the blocks run.
                VCFSBindingSource.AddNew()

                ' Builds the text with no separators from these parts in order: a fixed prefix,
                ' etvue, didhvid, pavitr, auhnjuey, a fixed marker, number, didhvid + dhvid, and a
                ' fixed trailer. Only this first block includes didhvid on its own; the other
                ' blocks leave it out.
                VfvfTextBox.Text = "#t7vd" & etvue & "" & didhvid & "" & pavitr & "" & auhnjuey & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                ' With userId 2, hitfg 3 and didhvid 6, Bqetbdf is 2 * 3 * (191 + 6) = 1182. The
                ' same formula is used in every per-character block.
                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)
                ' Only this block reads DsvbsbgTextBox into dsvbsbg and fills Qehiwfhe. With
                ' dsvbsbg 4, userId 2 and hitfg 3, Qehiwfhe is 4 * 2 * 3 * 2113 = 50712.
                dsvbsbg = Integer.Parse(DsvbsbgTextBox.Text)

                QehiwfheTextBox.Text = (dsvbsbg * userId * hitfg) * 2113

                ' Appends this item's text to encodedName. After all ten name blocks, encodedName
                ' holds the texts of the filled name slots joined end to end in slot order.
                joined = encodedName + "" + VfvfTextBox.Text

                encodedName = joined.ToString()

            End If

            ' Second name character. It uses the same lookup as the first, with its own prefix and
            ' without didhvid in the text.
            If (TextBox2.Text <> "") Then
                ComboBox4.Text = TextBox2.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                joined = encodedName + "" + VfvfTextBox.Text

                encodedName = joined.ToString()

            End If

            ' PIN characters. TextBox11 was always filled from the PIN above, so this block always
            ' runs and adds four items, one for each of TextBox11 to TextBox14 in turn. The lookup
            ' goes through ComboBox1 instead of ComboBox4, so pavitr and number both read
            ' ComboBox1.SelectedValue. None of these items is appended to encodedName.
            If (TextBox11.Text <> "") Then
                ComboBox1.Text = TextBox11.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox1.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                ' All four PIN items share this prefix and layout. etvue is still computed and
                ' shown in ComboBox2 but is not part of this text.
                VfvfTextBox.Text = "#t7vd(bgd^" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                ' Second PIN character. Selecting TextBox12 in ComboBox1 overwrites every working
                ' value left by the first PIN character.
                ComboBox1.Text = TextBox12.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox1.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                ' Third PIN character, handled the same way from TextBox13.
                ComboBox1.Text = TextBox13.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox1.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"


                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                ' Fourth PIN character, from TextBox14. It is the last item added before the name
                ' blocks resume.
                ComboBox1.Text = TextBox14.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox1.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)
            End If


            ' Third name character, resuming after the PIN items. From here to the tenth slot,
            ' each name block differs only in its slot and its prefix, and each one appends to
            ' encodedName.
            If (TextBox3.Text <> "") Then
                ComboBox4.Text = TextBox3.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                ' Each name slot has a distinct prefix, so the items for different slots can be
                ' told apart by their leading text even when the looked-up values match.
                VfvfTextBox.Text = "#t7vd(b" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                joined = encodedName + "" + VfvfTextBox.Text

                encodedName = joined.ToString()

            End If

            If (TextBox4.Text <> "") Then
                ComboBox4.Text = TextBox4.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bg" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                joined = encodedName + "" + VfvfTextBox.Text

                encodedName = joined.ToString()

            End If

            If (TextBox5.Text <> "") Then
                ComboBox4.Text = TextBox5.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                joined = encodedName + "" + VfvfTextBox.Text

                encodedName = joined.ToString()


            End If
            If (TextBox6.Text <> "") Then
                ComboBox4.Text = TextBox6.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                joined = encodedName + "" + VfvfTextBox.Text

                encodedName = joined.ToString()


            End If
            If (TextBox7.Text <> "") Then
                ComboBox4.Text = TextBox7.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^s" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                joined = encodedName + "" + VfvfTextBox.Text

                encodedName = joined.ToString()

            End If

            If (TextBox8.Text <> "") Then
                ComboBox4.Text = TextBox8.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^dw" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                joined = encodedName + "" + VfvfTextBox.Text

                encodedName = joined.ToString()

            End If
            If (TextBox9.Text <> "") Then
                ComboBox4.Text = TextBox9.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^vde" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                joined = encodedName + "" + VfvfTextBox.Text

                encodedName = joined.ToString()

            End If
            If (TextBox10.Text <> "") Then
                ComboBox4.Text = TextBox10.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^mfed" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

                joined = encodedName + "" + VfvfTextBox.Text

                encodedName = joined.ToString()

            End If
            ' First password character. Password blocks look up and add items like the name
            ' blocks, but none of them appends to encodedName.
            If (TextBox51.Text <> "") Then
                ComboBox4.Text = TextBox51.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(^" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            ' Second password character. Its item is added before the two summary items below,
            ' unlike password characters 3 to 20.
            If (TextBox52.Text <> "") Then
                ComboBox4.Text = TextBox52.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(^b" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)
            End If


            ' After name slots 1 to 10, the four PIN items and password slots 1 and 2, one more
            ' item gets the accumulated encodedName as its text. With an empty name no name slot
            ' was filled, so this item's text is empty.
            VCFSBindingSource.AddNew()

            VfvfTextBox.Text = encodedName

            ' Adds another item with fixed Vfvf and Veggvd texts. Here Bqetbdf multiplies the text
            ' of DsvbsbgTextBox, which VB converts to a number. With Dsvbsbg 4 and userId 2 the
            ' result is 4 * 2 * 3 * 71 = 1704, and a non-numeric box throws InvalidCastException.
            VCFSBindingSource.AddNew()

            VfvfTextBox.Text = "!*^D*Ehv9..?##bfg*E%%%%56!5*&("
            VeggvdTextBox.Text = "GSteogivbfvvdivs"
            BqetbdfTextBox.Text = ((DsvbsbgTextBox.Text * userId) * 3) * 71

            ' Third password character. Items for password characters 3 to 20 come after the two
            ' summary items.
            If (TextBox53.Text <> "") Then
                ComboBox4.Text = TextBox53.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(^bg" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox54.Text <> "") Then
                ComboBox4.Text = TextBox54.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(^bgd" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox55.Text <> "") Then
                ComboBox4.Text = TextBox55.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(^bgds" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            ' Sixth password character. Its prefix starts with the same text as the later
            ' name-slot prefixes, but the letters that follow keep it distinct.
            If (TextBox56.Text <> "") Then
                ComboBox4.Text = TextBox56.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^pe" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox57.Text <> "") Then
                ComboBox4.Text = TextBox57.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^cai" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox58.Text <> "") Then
                ComboBox4.Text = TextBox58.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^kbce" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox59.Text <> "") Then
                ComboBox4.Text = TextBox59.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^vwefw" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            ' Tenth password character. The blocks up to the twentieth follow the same pattern,
            ' each with a longer distinct prefix.
            If (TextBox60.Text <> "") Then
                ComboBox4.Text = TextBox60.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^ltdfss" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox61.Text <> "") Then
                ComboBox4.Text = TextBox61.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^lwdsfss" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox62.Text <> "") Then
                ComboBox4.Text = TextBox62.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^qsedwsws" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox63.Text <> "") Then
                ComboBox4.Text = TextBox63.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^bewfsddes" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox64.Text <> "") Then
                ComboBox4.Text = TextBox64.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^kexwadwdfe" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox65.Text <> "") Then
                ComboBox4.Text = TextBox65.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^ashebbfjfbj" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox66.Text <> "") Then
                ComboBox4.Text = TextBox66.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^vwedsdsdsdds" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If

            ' Seventeenth password character. The prefixes of the last four password slots all
            ' start with the same text and differ only in their final letters.
            If (TextBox67.Text <> "") Then
                ComboBox4.Text = TextBox67.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^podsnesdqsedl" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox68.Text <> "") Then
                ComboBox4.Text = TextBox68.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^podsnesdqsedlw" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            If (TextBox69.Text <> "") Then
                ComboBox4.Text = TextBox69.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^podsnesdqsedles" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If
            ' Twentieth and last password slot. Password characters beyond the twentieth never got
            ' a slot, so they produce no item.
            If (TextBox70.Text <> "") Then
                ComboBox4.Text = TextBox70.Text
                vevie = Integer.Parse(VevieTextBox.Text)
                olaohv = vevie / 3
                pavitr = ComboBox4.SelectedValue.ToString()
                etvue = pavitr(olaohv)
                didhvid = Integer.Parse(DidhvidTextBox.Text)

                ComboBox2.Text = etvue
                dhvid = Integer.Parse(DidhvidTextBox.Text)

                number = ComboBox1.SelectedValue.ToString()
                auhnjuey = didhvid * dhvid - 25

                VCFSBindingSource.AddNew()

                VfvfTextBox.Text = "#t7vd(bgd^podsnesdqsedlqas" & etvue & "" & auhnjuey & "" & pavitr & "fdhjhfjgh" & number & "" & (didhvid + dhvid) & "bicgwg"

                BqetbdfTextBox.Text = (userId * hitfg) * (191 + didhvid)

            End If

            ' These writes run after the last AddNew, while the most recently added VCFS item is
            ' current. Ejfg1el gets "2", Wtgonvltg gets the same ID text that was parsed into
            ' userId, and Logefg5eg gets the text of TextBox176.
            Ejfg1elTextBox.Text = "2"
            WtgonvltgTextBox.Text = Dhek78bnIDTextBox.Text
            Logefg5egTextBox.Text = TextBox176.Text

            ' Commits the pending edit and writes every VCFS item added above to the database in
            ' one Update. If any earlier block threw, this line is never reached and none of those
            ' items is saved, although GPT1257jwpsen already was.
            Validate()
            Me.VCFSBindingSource.EndEdit()
            Me.VCFSTableAdapter.Update(Me.BVFngDataSet.VCFS)

            ' Saves Sdnwqi only after VCFS, so the Sdnwqi row is written only when the VCFS update
            ' has not thrown.
            Me.SdnwqiBindingSource.EndEdit()
            Me.SdnwqiTableAdapter.Update(Me.BVFngDataSet.Sdnwqi)

            ' Starts a fresh Sdnwqi item for the next entry. It then clears the working boxes and
            ' the entry boxes read at the top, so the next save starts from empty inputs. Because
            ' TextBox73 is cleared too, a PIN left blank next time gets the default again.
            SdnwqiBindingSource.AddNew()
            TextBox30.Text = ""
            TextBox27.Text = ""
            TextBox72.Text = ""
            TextBox71.Text = ""
            TextBox73.Text = ""
            txtName.Text = ""
            txtP.Text = ""
            VbwobTextBox.Text = ""
            TextBox176.Text = ""

            TextBox29.Text = ""
            TextBox74.Text = ""
            TextBox75.Text = ""
            TextBox76.Text = ""

            ' Shows the success image from the project's resources before the confirmation
            ' message.
            PictureBox2.Show()
            PictureBox2.Image = My.Resources.right1

            MsgBox("Web account details were saved successfully")
        Else
            ' Shown when the two password entries differ. Nothing is saved, and only the boxes
            ' copied at the top of the method have changed.
            MsgBox("Password did not match with the above")
        End If
    End Sub

End Class
