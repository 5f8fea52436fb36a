Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>Works the program's forms as a user does, and reads back what they stored.</summary>
Module Ui

    ''' <summary>Points the program at a new, empty database folder.</summary>
    Sub UseNewDatabase()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "eDiary4U-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    ''' <summary>Clicks the button and returns the text of each message box it showed, closed in turn.</summary>
    Function Click(button As Button) As List(Of String)
        Dim messages As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub() CloseMessages(messages)
            timer.Start()
            button.PerformClick()
        End Using
        Return messages
    End Function

    Private Sub CloseMessages(messages As List(Of String))
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.GetType().Name = "MessageBoxForm" Then
                messages.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
                form.Close()
            End If
        Next
    End Sub

    ''' <summary>Clicks a label, as Form3's links are clicked.</summary>
    Sub ClickLabel(label As Label)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(label, {EventArgs.Empty})
    End Sub

    Function OpenFormNames() As String()
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Select(Function(f) f.Name).ToArray()
    End Function

    Sub CloseAllForms()
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub

    ''' <summary>Types a new user into CreateUser, opened from Form3's link as the program opens it, and saves it.</summary>
    Function CreateUserFromForm3(userName As String, password As String, Optional confirmation As String = Nothing) As List(Of String)
        eDiary4U.My.MyProject.Forms.Form3.Show()
        ClickLabel(eDiary4U.My.MyProject.Forms.Form3.Label4)
        Dim form = eDiary4U.My.MyProject.Forms.CreateUser
        form.txtName.Text = userName
        form.txtP.Text = password
        form.TextBox71.Text = If(confirmation, password)
        form.TextBox72.Text = "9876543210"
        form.TextBox73.Text = "someone@example.com"
        form.TextBox30.Text = "Alice Smith"
        Return Click(form.Button5)
    End Function

    ''' <summary>Checks that each of the 8 password rows (rows 8, 9 and 12 on) holds the lookup mapping of its own character.</summary>
    Sub AssertEachPasswordRowMapsItsCharacter(rows As List(Of DataRow), password As String)
        Dim mappings = Query("SELECT ebbdne, bteidbj FROM VCFS WHERE ebbdne IS NOT NULL").Rows.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r(0)), Function(r) CStr(r(1)))
        Dim passwordRows = rows.Skip(8).Take(2).Concat(rows.Skip(12).Take(6)).ToList()
        For i = 0 To 7
            Assert.Contains(mappings(password(i)) & "fdhjhfjgh", CStr(passwordRows(i)("vfvf")))
        Next
    End Sub

    Function Query(sql As String) As DataTable
        Dim table As New DataTable()
        Using connection As New SqliteConnection(eDiary4U.My.MySettings.Default.BVFngConnectionString),
              adapter As New SqliteDataAdapter(sql, connection)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Function Count(sql As String) As Long
        Return CLng(Query(sql).Rows(0)(0))
    End Function
End Module
