''' <summary>AddBankAc's Button2_Click (bank accounts) and Button5_Click (web accounts), for a user made through CreateUser.</summary>
Public Class AddBankAcTests
    Implements IDisposable

    ''' <summary>
    ''' Ordered by the auto-numbered key, so rows come back in the order they were saved.
    ''' </summary>
    Private Const Accounts = "SELECT efbwef, ejfg1el, wtgonvltg, logefg5eg FROM Sdnwqi ORDER BY SdnwqiID"
    ''' <summary>
    ''' The tests compare how much this count grows rather than its absolute value.
    ''' </summary>
    Private Const Encoded = "SELECT count(*) FROM VCFS WHERE ebbdne IS NULL"
    Private ReadOnly form As eDiary4U.AddBankAc

    ''' <summary>
    ''' xUnit builds a new instance for each Fact. Every test therefore starts from a new database
    ''' with one user made through Form3, and only AddBankAc left open.
    ''' </summary>
    Public Sub New()
        UseNewDatabase()
        CreateUserFromForm3("alice123", "secret99")
        CloseAllForms()
        form = eDiary4U.My.MyProject.Forms.AddBankAc
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

    ''' <summary>
    ''' The defaults pass every check, because txtP is always "bankpass1" and TextBox72 always
    ''' "profile9". Passing a different confirmation or profileConfirmation selects the mismatch
    ''' cases.
    ''' </summary>
    Private Function SaveBank(bankName As String, Optional confirmation As String = "bankpass1", Optional profileConfirmation As String = "profile9",
                              Optional holder As String = "Alice Smith", Optional pin As String = "") As List(Of String)
        form.TextBox30.Text = bankName
        form.txtName.Text = holder
        form.TextBox73.Text = pin
        form.txtP.Text = "bankpass1"
        form.TextBox71.Text = confirmation
        form.TextBox72.Text = "profile9"
        form.TextBox27.Text = profileConfirmation
        form.VbwobTextBox.Text = "SB-001"
        Return Click(form.Button2)
    End Function

    Private Function SaveWeb(confirmation As String) As List(Of String)
        form.TextBox29.Text = "example.com"
        form.TextBox75.Text = "alice"
        form.TextBox76.Text = "webpass1"
        form.TextBox74.Text = confirmation
        form.TextBox176.Text = "personal mail"
        Return Click(form.Button5)
    End Function

    ''' <summary>
    ''' Joins each row's values with "|". For example, "State Bank|1|2|None" reads as efbwef,
    ''' ejfg1el, wtgonvltg, logefg5eg.
    ''' </summary>
    Private Shared Function Rows(sql As String) As String()
        Return Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub TwoBankAccounts_AreEachSavedWithTheirEncodedRows()
        Dim before = Count(Encoded)
        Assert.Equal({"Bank detail were saved successfully"}, SaveBank("State Bank"))
        Assert.True(form.PictureBox2.Visible)
        Assert.NotNull(form.PictureBox2.Image)
        ' A successful save empties the bank name, password and vbwob fields.
        Assert.Equal({"", "", ""}, {form.TextBox30.Text, form.txtP.Text, form.VbwobTextBox.Text})
        Dim afterFirst = Count(Encoded)
        Assert.True(afterFirst > before)

        ' a holder name two characters shorter (8, where the first gave its first 10) saves two name rows fewer
        Assert.Equal({"Bank detail were saved successfully"}, SaveBank("City Bank", holder:="Al Smith"))
        ' Both bank accounts store 1 in ejfg1el; the web test expects 2 there.
        Assert.Equal({"State Bank|1|2|None", "City Bank|1|2|None"}, Rows(Accounts))
        ' One row with this veggvd value is expected for each bank account saved.
        Assert.Equal(2L, Count("SELECT count(*) FROM VCFS WHERE veggvd = 'dsbdshfvdshfvcsdffdfdf'"))
        ' Compares the two saves' increments. If the first added 30 encoded rows, the second must
        ' add exactly 28.
        Assert.Equal(afterFirst - before - 2, Count(Encoded) - afterFirst)
    End Sub

    <Fact>
    Public Sub WebAccount_IsSavedAsType2WithItsNote()
        Dim before = Count(Encoded)
        Assert.Equal({"Web account details were saved successfully"}, SaveWeb("webpass1"))
        ' The web path stores ejfg1el 2 and puts TextBox176's note into logefg5eg.
        Assert.Equal({"example.com|2|2|personal mail"}, Rows(Accounts))
        Assert.True(Count(Encoded) > before)
        Assert.True(form.PictureBox2.Visible)
        Assert.Equal({"", ""}, {form.TextBox29.Text, form.TextBox176.Text})
    End Sub

    <Fact>
    Public Sub Checks_AnswerWithTheirMessages_AndSaveNothing()
        Dim before = Count(Encoded)
        Assert.Equal({"Please enter bank name"}, SaveBank(""))
        Assert.Equal({"Password did not match with the above"}, SaveBank("State Bank", confirmation:="bankpass2"))
        Assert.Equal({"Pofile passwod did not match"}, SaveBank("State Bank", profileConfirmation:="profile8"))
        Assert.Equal({"PIN should be at least 4 characters"}, SaveBank("State Bank", pin:="123"))
        Assert.Equal({"Password did not match with the above"}, SaveWeb("webpass2"))
        ' The web save reads the same PIN box as the bank save, so "12" is refused there as well.
        form.TextBox73.Text = "12"
        Assert.Equal({"PIN should be at least 4 characters"}, SaveWeb("webpass1"))
        Assert.Empty(Rows(Accounts))
        Assert.Equal(before, Count(Encoded))
        Assert.False(form.PictureBox2.Visible)
    End Sub
End Class
