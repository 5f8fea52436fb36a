''' <summary>CreateSecProfile's Button5_Click, for a user made through CreateUser.</summary>
Public Class CreateSecProfileTests
    Implements IDisposable

    ''' <summary>
    ''' Ordered by VCFSID, so Skip(before) keeps only the rows a test added after the user was
    ''' created.
    ''' </summary>
    Private Const Encoded = "SELECT * FROM VCFS WHERE ebbdne IS NULL ORDER BY VCFSID"

    Public Sub New()
        UseNewDatabase()
        CreateUserFromForm3("alice123", "secret99")
        CloseAllForms()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

    ''' <summary>Fills in CreateSecProfile, opened as `eDiary4U.exe CreateSecProfile` opens it, and saves.</summary>
    Private Shared Function CreateProfile(password As String, Optional confirmation As String = Nothing) As List(Of String)
        Dim form = eDiary4U.My.MyProject.Forms.CreateSecProfile
        form.Show()
        form.txtName.Text = "alice123"
        form.txtP.Text = password
        ' Leaving out the confirmation makes it equal the password, so only an explicit argument
        ' produces a mismatch.
        form.TextBox71.Text = If(confirmation, password)
        form.TextBox72.Text = "9123456789"
        Return Click(form.Button5)
    End Function

    <Fact>
    Public Sub Profile_IsSavedForTheUser_AndAddBankAcOpens()
        Dim before = Query(Encoded).Rows.Count
        Assert.Equal({"Profile was created successfully"}, CreateProfile("hunter22"))
        Assert.Equal({"AddBankAc"}, OpenFormNames())

        Dim user = Query("SELECT * FROM GPT1257jwpsen").Rows(0)
        ' A saved profile fills bfj26elfn with "Active". The refusal test checks that it is still
        ' DBNull.
        Assert.Equal({"Active", "2600", "9160"}, {user("bfj26elfn"), user("bjvbjbfdjg"), user("bjcbjbfj")})

        ' 8 user name rows, 2 password rows, the user name row, the mobile no. row and 6 more password rows
        Dim rows = Query(Encoded).Rows.Cast(Of DataRow)().Skip(before).ToList()
        Assert.Equal(18, rows.Count)
        ' Rows 0 to 7 are the user-name rows and 8 to 9 the first password rows, so index 10 is
        ' the whole-name row: the eight earlier vfvf values joined.
        Assert.Equal(String.Concat(rows.Take(8).Select(Function(r) r("vfvf"))), rows(10)("vfvf"))
        Assert.Equal("vhdvhvhdvhdcjbjbdv", rows(10)("veggvd"))
        Assert.Equal("GSteogivbfvvdivs", rows(11)("veggvd"))
        ' The ten free characters are as many as the ten-digit mobile number typed into TextBox72.
        Assert.Matches("^!\*\^D\*Ehv9\.2343\.\?##bfg.{10}\*E%%%%56!5\*&\($", CStr(rows(11)("vfvf")))
        AssertEachPasswordRowMapsItsCharacter(rows, "hunter22")
    End Sub

    <Fact>
    Public Sub Checks_AnswerWithTheirMessages_AndSaveNothing()
        Dim before = Query(Encoded).Rows.Count
        ' The leading space is part of the expected message text.
        Assert.Equal({" Password should be at least 6 characters"}, CreateProfile("abcde"))
        Assert.Equal({"Password did not match with the above"}, CreateProfile("hunter22", "hunter23"))
        Assert.IsType(Of DBNull)(Query("SELECT bfj26elfn FROM GPT1257jwpsen").Rows(0)(0))
        Assert.Equal(before, Query(Encoded).Rows.Count)
    End Sub
End Class
