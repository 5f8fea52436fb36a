''' <summary>CreateUser's Button5_Click: a new user and the checks before it is saved.</summary>
Public Class CreateUserTests
    Implements IDisposable

    Private Const Encoded = "SELECT * FROM VCFS WHERE ebbdne IS NULL ORDER BY VCFSID"

    Public Sub New()
        ' No user is created here; each test makes its own through CreateUserFromForm3.
        UseNewDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

    <Fact>
    Public Sub NewUser_IsSavedWithItsEncodedRows_AndForm3ComesBack()
        Assert.Equal({"User was created successfully"}, CreateUserFromForm3("alice123", "secret99"))
        Assert.Equal({"Form3"}, OpenFormNames())

        Dim user = Query("SELECT * FROM GPT1257jwpsen").Rows.Cast(Of DataRow)().Single()
        ' BVFngDataSet seeds Dhek78bnID at 2, so the first saved user's key is 2, not 1.
        Assert.Equal(2L, user("Dhek78bnID"))
        Assert.Equal("Alice Smith", user("bhlife5nk"))
        Assert.Equal({"4104", "6536", "9160"}, {user("dnkbg"), user("bjdbfjdf"), user("bfvvfh")})

        ' 8 user name rows, 2 password rows, the user name row, the mobile no. row and 6 more password rows
        Dim rows = Query(Encoded).Rows.Cast(Of DataRow)().ToList()
        Assert.Equal(18, rows.Count)
        Assert.Equal(String.Concat(rows.Take(8).Select(Function(r) r("vfvf"))), rows(10)("vfvf"))
        ' Row 10 here holds the VCFS column default. CreateSecProfile's row 10 carries a different
        ' veggvd.
        Assert.Equal("GSteogevevgehivbfvvdivs", rows(10)("veggvd"))
        Assert.Equal("GSteogivbfvvdivs", rows(11)("veggvd"))
        Assert.Matches("^!\*\^D\*Ehv9\.2343\.\?##bfg.{10}\*E%%%%56!5\*&\($", CStr(rows(11)("vfvf")))
        ' Across all 18 rows, bqetbdf holds only these two values.
        Assert.Equal({"626", "1278"}, rows.Select(Function(r) CStr(r("bqetbdf"))).Distinct())
        AssertEachPasswordRowMapsItsCharacter(rows, "secret99")
    End Sub

    <Fact>
    Public Sub Checks_AnswerWithTheirMessages_AndSaveNothing()
        Assert.Equal({" Password should be at least 6 characters"}, CreateUserFromForm3("alice123", "secret"))
        CloseAllForms()
        Assert.Equal({"Password did not match with the above"}, CreateUserFromForm3("alice123", "secret99", "secret98"))
        CloseAllForms()
        Assert.Equal(0L, Count("SELECT count(*) FROM GPT1257jwpsen"))
        Assert.Empty(Query(Encoded).Rows)

        CreateUserFromForm3("alice123", "secret99")
        CloseAllForms()
        Dim saved = Query(Encoded).Rows.Count
        ' A taken user name is refused before anything is written, as the unchanged user count and
        ' encoded row count show.
        Assert.Equal({"Username is not available. Please choose another username"}, CreateUserFromForm3("alice123", "other999"))
        Assert.Equal(1L, Count("SELECT count(*) FROM GPT1257jwpsen"))
        Assert.Equal(saved, Query(Encoded).Rows.Count)

        ' a shorter, free user name on the same screen is saved alone, with none of the refused try's rows
        eDiary4U.My.MyProject.Forms.CreateUser.txtName.Text = "bob4567"
        ' An empty list means no message was shown.
        Assert.Empty(Click(eDiary4U.My.MyProject.Forms.CreateUser.Button5))
        Assert.Equal(2L, Count("SELECT count(*) FROM GPT1257jwpsen"))
        Dim rows = Query(Encoded).Rows.Cast(Of DataRow)().Skip(saved).ToList()
        ' "bob4567" has 7 characters, so one fewer name row than the 18 for "alice123". That gives
        ' 7 + 2 + 1 + 1 + 6 = 17.
        Assert.Equal(17, rows.Count)
        ' With 7 name rows and 2 password rows, the whole-name row sits at index 9.
        Assert.Equal(String.Concat(rows.Take(7).Select(Function(r) r("vfvf"))), rows(9)("vfvf"))
    End Sub
End Class
