''' <summary>
''' The program's data: one DataSet, read from bank.xml beside the .exe on first use and written
''' back after every change. A new file gets the tables and their first rows.
''' </summary>
Module bankdata

    Public DataFile As String = IO.Path.Combine(Application.StartupPath, "bank.xml")
    Public UserName As String
    Private ds As DataSet

    Public Sub Open(ByVal file As String)
        DataFile = file
        ds = New DataSet("bank")
        If IO.File.Exists(file) Then
            ds.ReadXml(file)
            Return
        End If
        With ds.Tables.Add("users")
            .PrimaryKey = {.Columns.Add("user_name")}
            .Columns.Add("password")
            .Rows.Add("admin", "admin")
        End With
        Dim start As New Date(Today.AddMonths(-3).Year, 4, 1)
        With ds.Tables.Add("company").Columns
            .Add("name") : .Add("address") : .Add("phone")
            .Add("fy_start", GetType(Date)) : .Add("fy_end", GetType(Date))
        End With
        ds.Tables("company").Rows.Add("Fincle Bank", "", "", start, start.AddYears(1).AddDays(-1))
        With ds.Tables.Add("accounts")
            .PrimaryKey = {.Columns.Add("ac_no", GetType(Integer))}
            .Columns.Add("name") : .Columns.Add("address") : .Columns.Add("phone")
            .Columns.Add("open_date", GetType(Date))
        End With
        With ds.Tables.Add("trans").Columns
            .Add("tr_no", GetType(Integer)) : .Add("tr_date", GetType(Date)) : .Add("head")
            .Add("ac_no", GetType(Integer)) : .Add("particulars")
            .Add("dr", GetType(Decimal)) : .Add("cr", GetType(Decimal)) : .Add("journal", GetType(Boolean))
        End With
        With ds.Tables.Add("loans").Columns
            .Add("loan_no", GetType(Integer)) : .Add("ac_no", GetType(Integer))
            .Add("amount", GetType(Decimal)) : .Add("rate", GetType(Decimal))
            .Add("months", GetType(Integer)) : .Add("issue_date", GetType(Date))
        End With
        With ds.Tables.Add("cheques").Columns
            .Add("ac_no", GetType(Integer)) : .Add("first_no", GetType(Integer))
            .Add("last_no", GetType(Integer)) : .Add("issue_date", GetType(Date))
        End With
        Save()
    End Sub

    Public Function Table(ByVal name As String) As DataTable
        If ds Is Nothing Then Open(DataFile)
        Return ds.Tables(name)
    End Function

    ''' <summary>Writes all the data to the data file, or to the file given (a backup).</summary>
    Public Sub Save(Optional ByVal file As String = Nothing)
        ds.WriteXml(If(file, DataFile), XmlWriteMode.WriteSchema)
    End Sub

    Public Function Company() As DataRow
        Return Table("company").Rows(0)
    End Function

    ''' <summary>The number after the highest in the column, or first when the table is empty.</summary>
    Public Function NextNo(ByVal tableName As String, ByVal column As String, ByVal first As Integer) As Integer
        Dim max As Object = Table(tableName).Compute("Max(" & column & ")", "")
        If IsDBNull(max) Then Return first
        Return max + 1
    End Function

    ''' <summary>Adds one row of trans, dated today, and returns its number.</summary>
    Public Function AddTrans(ByVal head As String, ByVal acNo As Object, ByVal particulars As String, ByVal dr As Decimal, ByVal cr As Decimal, Optional ByVal journal As Boolean = False) As Integer
        Dim no As Integer = NextNo("trans", "tr_no", 1)
        Table("trans").Rows.Add(no, Today, head, acNo, particulars, dr, cr, journal)
        Return no
    End Function

    ''' <summary>The account of the number typed, or Nothing when there is none.</summary>
    Public Function FindAccount(ByVal text As String) As DataRow
        Dim no As Integer
        If Not Integer.TryParse(text, no) Then Return Nothing
        Return Table("accounts").Rows.Find(no)
    End Function

    ''' <summary>An account's deposit balance: cr less dr of its "Deposit" rows.</summary>
    Public Function Balance(ByVal acNo As Integer) As Decimal
        Dim sum As Decimal = 0
        For Each r As DataRow In Table("trans").Rows
            If r("head") = "Deposit" AndAlso Not IsDBNull(r("ac_no")) AndAlso r("ac_no") = acNo Then sum += r("cr") - r("dr")
        Next
        Return sum
    End Function

    ''' <summary>The amount typed when it is a number above 0, else 0.</summary>
    Public Function ReadAmount(ByVal text As String) As Decimal
        Dim amount As Decimal
        If Decimal.TryParse(text, amount) AndAlso amount > 0 Then Return amount
        Return 0
    End Function

    ''' <summary>The count typed when it is a whole number above 0, else 0.</summary>
    Public Function ReadCount(ByVal text As String) As Integer
        Dim count As Integer
        If Integer.TryParse(text, count) AndAlso count > 0 Then Return count
        Return 0
    End Function

    Public Sub ClearBoxes(ByVal form As Form)
        For Each c As Control In form.Controls
            If TypeOf c Is TextBox Then c.Text = ""
        Next
    End Sub

    ''' <summary>Lists in each combo box the heads already used in trans, and empties its text.</summary>
    Public Sub ListHeads(ByVal ParamArray combos() As ComboBox)
        Dim heads As DataTable = Table("trans").DefaultView.ToTable(True, "head")
        For Each combo As ComboBox In combos
            combo.Items.Clear()
            For Each r As DataRow In heads.Rows
                combo.Items.Add(r("head"))
            Next
            combo.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Deposit and Withdraw: one "Deposit" row for the account, cr for a deposit and dr for a
    ''' withdrawal, which may not exceed the balance. Returns True when the row is saved.
    ''' </summary>
    Public Function PostDeposit(ByVal acNo As String, ByVal amountText As String, ByVal withdraw As Boolean) As Boolean
        Dim account As DataRow = FindAccount(acNo)
        Dim amount As Decimal = ReadAmount(amountText)
        If account Is Nothing Then
            MsgBox("No such account")
        ElseIf amount = 0 Then
            MsgBox("Enter an amount")
        ElseIf withdraw AndAlso amount > Balance(account("ac_no")) Then
            MsgBox("Insufficient balance")
        Else
            AddTrans("Deposit", account("ac_no"), If(withdraw, "Withdrawal", "Deposit"), If(withdraw, amount, 0), If(withdraw, 0, amount))
            Save()
            MsgBox(If(withdraw, "Withdrawn", "Deposited") & ". Balance: " & Balance(account("ac_no")))
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Ledger and cash book: the "Opening balance" row (cr less dr of the chosen rows dated before
    ''' the financial year), then the chosen rows of the year in date order with a running balance.
    ''' </summary>
    Public Function Statement(ByVal chosen As Func(Of DataRow, Boolean)) As DataTable
        Dim st As New DataTable("statement")
        With st.Columns
            .Add("date", GetType(Date)) : .Add("ac_no", GetType(Integer)) : .Add("particulars")
            .Add("dr", GetType(Decimal)) : .Add("cr", GetType(Decimal)) : .Add("balance", GetType(Decimal))
        End With
        Dim opening As DataRow = st.Rows.Add(Nothing, Nothing, "Opening balance", Nothing, Nothing, 0)
        Dim balance As Decimal = 0
        For Each v As DataRowView In New DataView(Table("trans"), "", "tr_date, tr_no", DataViewRowState.CurrentRows)
            If Not chosen(v.Row) OrElse v("tr_date") > Company()("fy_end") Then Continue For
            balance += v("cr") - v("dr")
            If v("tr_date") < Company()("fy_start") Then
                opening("balance") = balance
            Else
                st.Rows.Add(v("tr_date"), v("ac_no"), v("particulars"), v("dr"), v("cr"), balance)
            End If
        Next
        Return st
    End Function
End Module
