Imports System.Reflection

''' <summary>The login screen's hidden admin tools: creating the abacus data that おてほん replays, converting progress.</summary>
Public Class AdminToolsTests
    Private Const Rows As String = "[演習そろばんﾏｽﾀｰ]"

    <Fact>
    Public Sub CreateAbacusDataFromTheLoginScreensHiddenButton()
        Sql("DELETE FROM [演習ﾏｽﾀｰ] WHERE ENS_Kbn IN (11, 12, 13)")
        Sql("DELETE FROM [演習問題ﾏｽﾀｰ] WHERE ENM_Cd IN (9, 14)")
        Sql("DELETE FROM " & Rows & " WHERE ESM_Cd IN (9, 14)")
        Sql("INSERT INTO [演習ﾏｽﾀｰ] (ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Kbn, ENS_Name) SELECT c.seq, n.seq, 1, 10 + n.seq, " &
            "'AdminToolsTests' FROM (SELECT 9 AS seq UNION SELECT 14) c, seq_1_to_3 n")
        Sql("INSERT INTO [演習問題ﾏｽﾀｰ] (ENM_Cd, ENM_Contentscd, ENM_Gyo, ENM_No, ENM_Nai) VALUES (9, 1, 1, 1, '3,4'), " &
            "(9, 1, 1, 2, '5,-2'), (14, 1, 1, 1, '12,34'), (9, 2, 1, 1, '23*4'), (14, 2, 1, 1, '1.5*24'), (9, 3, 1, 1, '84/4'), (14, 3, 1, 1, '10/4')")
        SetClassroom("S001")
        RaiseClick(Field(Of Control)(StartLogin(), "GcShapeButton1"))
        Dim tool = WaitFor(Of デジそろ.fそろばんデータ作成)()
        For Each b In {"GcShapeButton1", "GcShapeButton2", "GcShapeButton4", "GcShapeButton6", "GcShapeButton7", "GcShapeButton8"}
            Field(Of Button)(tool, b).PerformClick()
        Next
        Assert.Empty(Messages)
        ' The last row of each problem holds the answer on the rods: 3+4 and 5-2 with units at 10^7, 12+34 at 10^4,
        ' 23×4 two rods right of the multiplicand's units (10^5), 1.5×24 at 10^4, 84÷4 and 10÷4 with the quotient's
        ' units two rods left of the dividend's units (10^9).
        Dim answers = Sql("SELECT GROUP_CONCAT(ESM_Su ORDER BY ESM_Cd, ENM_Contentscd, ENM_No SEPARATOR ' ') FROM " & Rows &
                          " WHERE ESM_Cd IN (9, 14) AND ESM_Kbn = 4")
        Assert.Equal("70000000 30000000 9200000 21000000000 460000 360000 2500000000", answers)
        ' Each bead move is a before frame (kind 2, hand code + 10) followed by its after frame (kind 3).
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM " & Rows & " a LEFT JOIN " & Rows & " b ON b.ESM_Cd = a.ESM_Cd AND " &
            "b.ENM_Contentscd = a.ENM_Contentscd AND b.ENM_Gyo = a.ENM_Gyo AND b.ENM_No = a.ENM_No AND b.ENM_Ren = a.ENM_Ren + 1 " &
            "AND b.ESM_Kbn = 3 AND b.ESM_Ykbn = a.ESM_Ykbn - 10 AND b.ESM_Su = a.ESM_Su AND b.ESM_Bsu = a.ESM_Bsu " &
            "WHERE a.ESM_Cd IN (9, 14) AND a.ESM_Kbn = 2 AND b.ESM_Kbn IS NULL")))
        Dim count = Sql("SELECT COUNT(*) FROM " & Rows)
        Field(Of Button)(tool, "GcShapeButton1").PerformClick()
        Assert.Contains("Duplicate entry", Messages.FirstOrDefault())
        Assert.Equal(count, Sql("SELECT COUNT(*) FROM " & Rows))
        Tidy()
    End Sub

    <Fact>
    Public Sub ConvertProgressFromTheLoginScreensHiddenButton()
        Clear("[D演習進捗ﾃﾞｰﾀ]", "[t演習進捗]")
        Sql("DELETE FROM [演習ﾏｽﾀｰ] WHERE ENS_Cd <= 6")
        Sql("INSERT INTO [演習ﾏｽﾀｰ] (ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Name) SELECT c.seq, n.seq, 1, 'AdminToolsTests' FROM seq_1_to_5 c, seq_1_to_3 n")
        Sql("INSERT INTO [演習ﾏｽﾀｰ] (ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Name) SELECT 6, seq, 1, 'AdminToolsTests' FROM seq_1_to_25")
        ' The newest row of each child counts: a9 stopped at level 2 content 2, b9 at level 6 content 12, which the
        ' new numbering of level 6 calls content 22.
        Sql("INSERT INTO [D演習進捗ﾃﾞｰﾀ] (END_Hid, END_Sid, END_Uid, END_Ecd, END_Contentscd, END_Okbn) VALUES " &
            "('H9', 'S9', 'a9', 1, 3, 0), ('H9', 'S9', 'a9', 2, 2, 0), ('H9', 'S9', 'b9', 6, 12, 1)")
        SetClassroom("S001")
        RaiseClick(Field(Of Control)(StartLogin(), "GcButtonModel"))
        Dim progress = Function(uid As String) Sql("SELECT GROUP_CONCAT(CONCAT(END_Ecd, '-', END_Contentscd, ':', END_Okbn) " &
            "ORDER BY END_Ecd, END_Contentscd SEPARATOR ' ') FROM [t演習進捗] WHERE END_Hid = 'H9' AND END_Sid = 'S9' " &
            "AND END_Uid = ? AND END_Mkbn = 1 AND END_Mcnt = 0", uid)
        ' Every content of the levels before the last one is finished; the last level runs up to its content.
        Assert.Equal("1-1:1 1-2:1 1-3:1 2-1:0 2-2:0", progress("a9"))
        Assert.Equal(15 + 22, CInt(Sql("SELECT COUNT(*) FROM [t演習進捗] WHERE END_Uid = 'b9' AND END_Okbn = 1")))
        Assert.Equal(22, CInt(Sql("SELECT MAX(END_Contentscd) FROM [t演習進捗] WHERE END_Uid = 'b9' AND END_Ecd = 6")))
        Tidy()
    End Sub

    ''' <summary>Adding and taking away on one rod and with carries and borrows, as hand code:value after each move.
    ''' Hand codes: 1 puts one beads up, 2 takes them down, 3 puts the 5-bead down, 4 lifts it, 6-9 moves the 5-bead
    ''' and one beads together (the code is the rod's new digit).</summary>
    <Theory>
    <InlineData("2,2", "1:2 1:4")>
    <InlineData("1,5", "1:1 3:6")>
    <InlineData("3,4", "1:3 3:8 2:7")>
    <InlineData("2,6", "1:2 8:8")>
    <InlineData("7,-3", "7:7 1:9 4:4")>
    <InlineData("8,-6", "8:8 2:7 4:2")>
    <InlineData("6,7", "6:6 1:8 4:3 1:13")>
    <InlineData("95,5", "9:90 3:95 4:90 2:50 4:0 1:100")>
    <InlineData("10,-1", "1:10 2:0 9:9")>
    <InlineData("100,-1", "1:100 2:0 9:90 9:99")>
    Public Sub BeadMovesFollowTheFiveAndTenComplements(problem As String, moves As String)
        Generate("GcShapeButton1", 11, problem)
        Assert.Equal(moves, Sql("SELECT GROUP_CONCAT(CONCAT(ESM_Ykbn, ':', ESM_Su DIV 10000000) ORDER BY ENM_Ren SEPARATOR ' ') " &
                                "FROM " & Rows & " WHERE ESM_Cd = 9 AND ESM_Kbn = 3"))
    End Sub

    ''' <summary>The board after each step of × and ÷, in units of the given place.</summary>
    <Theory>
    <InlineData("GcShapeButton4", 12, "23*4", 100000, "2300 2312 2012 2092 92")>
    <InlineData("GcShapeButton4", 12, "25*4", 100000, "2500 2520 2020 2100 100")>
    <InlineData("GcShapeButton4", 12, "12*34", 10000, "12000 12060 12068 10068 10368 10408 408")>
    <InlineData("GcShapeButton7", 13, "84/4", 10000000, "84 2084 2004 2104 2100")>
    <InlineData("GcShapeButton7", 13, "12/4", 10000000, "12 312 300")>
    <InlineData("GcShapeButton7", 13, "96/12", 10000000, "96 8096 8016 8000")>
    Public Sub MultiplyAndDivideStepsPlaceEachProductAndQuotient(button As String, kbn As Integer, problem As String, unit As Long, steps As String)
        Generate(button, kbn, problem)
        Assert.Equal(steps, Sql("SELECT GROUP_CONCAT(a.ESM_Su DIV ? ORDER BY a.ENM_Ren SEPARATOR ' ') FROM " & Rows & " a JOIN " &
            Rows & " b ON b.ESM_Cd = a.ESM_Cd AND b.ENM_Contentscd = a.ENM_Contentscd AND b.ENM_Gyo = a.ENM_Gyo AND " &
            "b.ENM_No = a.ENM_No AND b.ENM_Ren = a.ENM_Ren + 1 WHERE a.ESM_Cd = 9 AND a.ESM_Kbn = 3 AND b.ESM_Kbn > 3", unit))
    End Sub

    ''' <summary>Makes one problem of level 9 the only one of its kind and lets the data tool's button create its rows.</summary>
    Private Shared Sub Generate(button As String, kbn As Integer, problem As String)
        Sql("DELETE FROM [演習ﾏｽﾀｰ] WHERE ENS_Kbn IN (11, 12, 13)")
        Sql("DELETE FROM [演習問題ﾏｽﾀｰ] WHERE ENM_Cd = 9")
        Sql("DELETE FROM " & Rows & " WHERE ESM_Cd = 9")
        Sql("INSERT INTO [演習ﾏｽﾀｰ] (ENS_Cd, ENS_Contentscd, ENS_Gyo, ENS_Kbn, ENS_Name) VALUES (9, 1, 1, ?, 'AdminToolsTests')", kbn)
        Sql("INSERT INTO [演習問題ﾏｽﾀｰ] (ENM_Cd, ENM_Contentscd, ENM_Gyo, ENM_No, ENM_Nai) VALUES (9, 1, 1, 1, ?)", problem)
        Dim tool As New デジそろ.fそろばんデータ作成()
        Try
            tool.Show()
            Field(Of Button)(tool, button).PerformClick()
            Assert.Empty(Messages)
        Finally
            Tidy()
        End Try
    End Sub

    ''' <summary>Closes the forms and takes this class's lesson rows away again, so that other tests' levels stay theirs.</summary>
    Private Shared Sub Tidy()
        CloseAll()
        Sql("DELETE FROM [演習ﾏｽﾀｰ] WHERE ENS_Name = 'AdminToolsTests'")
    End Sub

    ''' <summary>Raises Click on a button that the designer hides, as its handler would run.</summary>
    Private Shared Sub RaiseClick(b As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
    End Sub
End Class
