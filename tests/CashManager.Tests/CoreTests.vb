''' <summary>
''' Three xUnit facts in the "App" collection check shared parts of the program. Mcontrol.ChkLike
''' turns a combo box's selection into a SQL comparison. DatabaseConnection.GetInstance keeps
''' returning one connection, even after Close. AuthService.Login lets a valid administrator through
''' and then stops at the serial-number check.
''' </summary>
<Collection("App")>
Public Class CoreTests

    <Fact>
    Public Sub ChkLikeMatchesTheSelectedValueOrEveryRow()
        Dim chosen As String = Nothing, none As String = Nothing
        Ui.Run(Sub()
                   Dim table As New DataTable()
                   table.Columns.Add("CODE", GetType(Integer))
                   table.Columns.Add("NAME", GetType(String))
                   table.Rows.Add(5, "نوع")
                   ' The BindingContext lets the DataTable bind without a parent form. With row 0
                   ' selected, ChkLike compares against its CODE value 5, giving "= 5". With no
                   ' selection and empty text, it gives the match-all LIKE '%'.
                   Dim combo As New ComboBox With {.BindingContext = New BindingContext(), .DataSource = table, .DisplayMember = "NAME", .ValueMember = "CODE"}
                   combo.SelectedIndex = 0
                   chosen = Mcontrol.ChkLike(combo)
                   combo.SelectedIndex = -1
                   combo.Text = ""
                   none = Mcontrol.ChkLike(combo)
               End Sub)
        Assert.Equal("= 5", chosen)
        Assert.Equal("LIKE '%'", none)
    End Sub

    <Fact>
    Public Sub DatabaseConnectionSharesOneOpenConnection()
        Dim conn = DatabaseConnection.GetInstance()
        Assert.Same(conn, DatabaseConnection.GetInstance())
        Assert.Equal(ConnectionState.Open, conn.State)
        conn.Close()
        Assert.Same(conn, DatabaseConnection.GetInstance())
        ' DatabaseHelper's commands run on it without opening it.
        Assert.True(DatabaseHelper.ExecuteScalarInt("SELECT COUNT(*) FROM TB_USER") > 0)
    End Sub

    <Fact>
    Public Sub LoginStopsAtTheLicenceAfterAValidUser()
        Dim auth As New AuthService()
        ' The admin credentials are valid, so the exception is the serial-number refusal and not a
        ' failed login.
        Dim ex = Assert.Throws(Of Exception)(Sub() auth.Login(Ui.AdminName, Ui.AdminPassword, "ANY-SERIAL", Environment.MachineName))
        Assert.Equal("الرقم التسلسلي غير صالح أو غير مصرح به.", ex.Message)
    End Sub

End Class
