''' <summary>The start (My.MyApplication), Form3's links and ImpContacts.</summary>
Public Class StartTests
    Implements IDisposable

    Public Sub New()
        UseNewDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

    ''' <summary>Starts the program with the arguments and returns the forms open at each tick, doing each step, then closing all (once).</summary>
    Private Function Run(args As String(), ParamArray steps As Action()) As List(Of String)
        ' Holds one comma-joined list of visible form names per timer tick, so a run with n steps
        ' normally yields n+1 entries.
        Dim seen As New List(Of String)
        Using timer As New Timer With {.Interval = 300}
            AddHandler timer.Tick, Sub()
                                       seen.Add(String.Join(",", OpenFormNames()))
                                       ' Tick k runs step k after recording; the tick after the
                                       ' last step closes every form, and any later tick ends the
                                       ' message loop so Run cannot hang.
                                       If seen.Count <= steps.Length Then steps(seen.Count - 1)() Else If seen.Count = steps.Length + 1 Then CloseAllForms() Else Application.ExitThread()
                                   End Sub
            timer.Start()
            ' Run blocks in the message loop, so the steps only happen through timer ticks raised
            ' inside it.
            Call New eDiary4U.My.MyApplication().Run(args)
        End Using
        Return seen
    End Function

    Private Shared Function OpenForm(Of T As Form)() As T
        ' Single fails the test unless exactly one form of that type is open.
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub Start_ShowsForm3_WhoseCreateUserLinkOpensCreateUserAndTheProgramGoesOn()
        Dim seen = Run({}, Sub() ClickLabel(OpenForm(Of eDiary4U.Form3)().Label4))
        Assert.Equal({"Form3", "CreateUser"}, seen)
    End Sub

    <Fact>
    Public Sub ForgotPasswordLink_OpensForgotPwd()
        Dim seen = Run({}, Sub() ClickLabel(OpenForm(Of eDiary4U.Form3)().Label2))
        Assert.Equal({"Form3", "ForgotPwd"}, seen)
    End Sub

    <Fact>
    Public Sub Start_WithAFormName_OpensIt_ImpContactsListsTheUsersAndTheGroupsOfThePickedUser()
        Dim users = 0, images = 0, groups As New List(Of String)
        ' Picks item index of the users' (or the groups') combo box, where index is not -1, and notes both group combo boxes.
        Dim pick = Function(index As Integer, box As String) As Action
                       Return Sub()
                                  Dim form = OpenForm(Of eDiary4U.ImpContacts)()
                                  ' Takes the smaller of the two users' combo box counts, so the
                                  ' test sees 2 only when both boxes list both created users.
                                  users = Math.Min(form.ComboBox1.Items.Count, form.ComboBox23.Items.Count)
                                  images = {form.PictureBox1, form.PictureBox2, form.PictureBox3}.Count(Function(p) p.Image IsNot Nothing)
                                  ' Find searches nested containers too; Single demands exactly
                                  ' one control with that name.
                                  If index >= 0 Then CType(form.Controls.Find(box, True).Single(), ComboBox).SelectedIndex = index
                                  ' Each entry is item count followed by shown text for both group
                                  ' boxes, e.g. "1Club 1Chess" is one item whose text is Club in
                                  ' each.
                                  groups.Add(String.Join(" ", {form.ComboBox20, form.ComboBox21}.Select(Function(c) c.Items.Count & c.Text)))
                              End Sub
                   End Function
        ' The step order opened, bob, alice records groups with nothing picked, then with index 1,
        ' then with index 0.
        Dim alice = pick(0, "ComboBox28"), bob = pick(1, "ComboBox28"), opened = pick(-1, "")
        Assert.Equal({"ImpContacts", "ImpContacts"}, Run({"ImpContacts"}, opened))
        Assert.Equal({"0 0"}, groups)
        ' Both users are added outside Run and the forms are closed, so the next run starts with
        ' only ImpContacts.
        CreateUserFromForm3("firstuser", "password1")
        CreateUserFromForm3("seconduser", "password2")
        CloseAllForms()
        groups.Clear()
        Assert.Equal(Enumerable.Repeat("ImpContacts", 4), Run({"ImpContacts"}, opened, bob, alice))
        Assert.Equal(2, users)
        Assert.Equal(3, images)
        Assert.Equal({"0 0", "0 0", "0 0"}, groups)
        Query("INSERT INTO DJTooP279LK (VENqsalID, Option1, KBIPGP54fen) VALUES (3, 'Club', 3)")
        Query("INSERT INTO ""NOGDcgw "" (jfbefnckd, cdjhi) VALUES (3, 'Chess')")
        groups.Clear()
        Assert.Equal(Enumerable.Repeat("ImpContacts", 4), Run({"ImpContacts"}, opened, bob, alice))
        ' After the first inserts, only the step that picks index 1 fills the group boxes.
        Assert.Equal({"0 0", "1Club 1Chess", "0 0"}, groups)
        Query("INSERT INTO DJTooP279LK (VENqsalID, Option1, KBIPGP54fen) VALUES (1, 'Family', 2), (2, 'Work', 2)")
        Query("INSERT INTO ""NOGDcgw "" (jfbefnckd, cdjhi) VALUES (1, 'Cousins'), (1, 'Uncles'), (2, 'Office')")
        groups.Clear()
        Assert.Equal(Enumerable.Repeat("ImpContacts", 5), Run({"ImpContacts"}, opened, pick(1, "ComboBox20"), bob, alice))
        ' Picking index 1 in ComboBox20 before any user is chosen shows Work with one matching
        ' item, Office, in ComboBox21.
        Assert.Equal({"2Family 2Cousins", "2Work 1Office", "1Club 1Chess", "2Family 2Cousins"}, groups)
    End Sub
End Class
