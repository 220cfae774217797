''' <summary>
''' Runs brisaDex_Plugin through Load in a fresh temporary folder for each test, since xUnit makes
''' one instance per test. Each test checks the sample records, the rows of measurements.csv and the
''' .NOM and .ACTL copies beside part.csv. Actual loads are preceded by a nominal load, because Load
''' hands the plug-in the last nominal sample stored for data set 7 as the expected features.
''' </summary>
Public Class PluginTests
    Private ReadOnly folder As String = NewFolder()
    ''' <summary>
    ''' Filled ByRef by Load, which first resets it to Nothing.
    ''' </summary>
    Private samples() As Dcs_DataPullSession_ChildInfo

    <Fact>
    Public Sub NominalLoadStoresTheFirstRowAsOneSampleWithNamedFeatures()
        Assert.Equal(3, Load(folder, Head & J001 & "J002,15/12/2026,09:00:00,B,10.2,20.1,5.0", True, samples))

        Assert.Equal(1, Assert.Single(samples).Status)
        ' HOLE1[X] splits into HOLE1 and X, HOLE_2_Y into HOLE_2 and Y, and DIAM gets MEAS. The
        ' values nom, ldl and udl come from NOMS, LSL and USL, actl comes from J001, and
        ' 15/12/2026 is read day first.
        Assert.Equal({"7,Nominal,J001,2026-12-15 08:00:00,HOLE1,X,10,9.5,10.5,10.1,",
                      "7,Nominal,J001,2026-12-15 08:00:00,HOLE_2,Y,20,19.5,20.5,20.2,",
                      "7,Nominal,J001,2026-12-15 08:00:00,DIAM,MEAS,5,4.5,5.5,5.1,"}, File.ReadAllLines(Table(folder)))
        Assert.Equal(File.ReadAllLines(Table(folder)), File.ReadAllLines(Path.Combine(folder, "part.csv.NOM")))
    End Sub

    <Fact>
    Public Sub ActualLoadExportsTheSamplesThatPassValidation()
        Load(folder, Head & J001, True, samples)

        ' J003's HOLE1 is 40.0 against a nominal of 10 with limits 9.5 to 10.5, so the load is
        ' expected to return -3, the failed sample's status.
        Assert.Equal(-3, Load(folder, Head & J001 & "J003,15/12/2026,10:00:00,B,40.0,20.1,5.0", False, samples, ruleId:=2))

        Assert.Equal({1, -3}, samples.Select(Function(s) s.Status))
        Assert.Equal({100.0, 100.0}, samples.Select(Function(s) s.PercentFeatureMatch))
        ' 200/3 means two of J003's three features count as proximity matches, compared to 6
        ' decimal places.
        Assert.Equal(200 / 3, samples(1).PercentProximityMatch, 6)
        Assert.Equal(" SampleID: [J003] - Failed Proximity Validation.", samples(1).ReportSentMessage)
        Assert.Equal("SHIFT=B", samples(1).S_LIST_AUX_HEADERS(0) & "=" & samples(1).S_LIST_AUX_VALUES(0))
        Assert.Equal(3, TableRows(folder, "Actual").Length)
        Assert.All(TableRows(folder, "Actual"), Sub(row) Assert.Contains(",J001,", row))
        ' At rule 2 the .ACTL file holds exactly the stored actual rows.
        Assert.Equal(TableRows(folder, "Actual"), File.ReadAllLines(Path.Combine(folder, "part.csv.ACTL")))
    End Sub

    <Fact>
    Public Sub FeatureNamesAreCheckedBeforeProximity()
        Load(folder, Head & J001, True, samples)

        ' HOLE9 is unknown to the nominals, while HOLE1 at 40.0 would also fail proximity, so -2
        ' shows that names are checked first.
        Load(folder, Head.Replace("HOLE1[X]", "HOLE9[X]") & "J003,15/12/2026,10:00:00,B,40.0,20.1,5.0", False, samples)

        Assert.Equal(-2, samples(0).Status)
        Assert.Equal(" SampleID: [J003] - Failed MeasName Validation.", samples(0).ReportSentMessage)
        Assert.Empty(TableRows(folder, "Actual"))
    End Sub

    <Fact>
    Public Sub RepeatedActualLoadInsertsNothingAndWritesNoActlBelowRuleTwo()
        Load(folder, Head & J001, True, samples)
        Load(folder, Head & J001, False, samples, ruleId:=1)

        ' The key of J001 is already in the table, so ExportData inserts nothing and the load is
        ' expected to return 0.
        Assert.Equal(0, Load(folder, Head & J001, False, samples, ruleId:=1))

        Assert.Equal(0, samples(0).Status)
        Assert.Equal(" SampleID: [J001] -Data not inserted to database. Possible duplicate file.", samples(0).ReportSentMessage)
        Assert.Equal(3, TableRows(folder, "Actual").Length)
        Assert.False(File.Exists(Path.Combine(folder, "part.csv.ACTL")))
    End Sub

    <Fact>
    Public Sub SemicolonListsWithDecimalCommasAreRead()
        ' Every comma becomes a semicolon and every point a comma, so 10.1 reads 10,1, yet the
        ' stored row still has invariant decimals.
        Load(folder, (Head & J001).Replace(",", ";").Replace(".", ","), True, samples)

        Assert.Equal(1, samples(0).Status)
        Assert.Equal("7,Nominal,J001,2026-12-15 08:00:00,HOLE1,X,10,9.5,10.5,10.1,", TableRows(folder, "Nominal")(0))
    End Sub

    ''' <summary>
    ''' Comma lists are expected to read with whole-number XPOS values or with fewer empty cells
    ''' before them. Semicolon lists read when the XPOS values carry points and fail with -9 when
    ''' they are whole numbers.
    ''' </summary>
    <Theory>
    <InlineData(",", "XPOS,,,,10,20,30", 1)>
    <InlineData(";", "XPOS,,,,10.5,20.0,30.0", 1)>
    <InlineData(";", "XPOS,,,,10,20,30", -9)>
    <InlineData(",", "XPOS,,10.5,20.0,30.0", 1)>
    Public Sub FileCultureComesFromTheXposLine(ByVal separator As String, ByVal xpos As String, ByVal status As Integer)
        Load(folder, (Head & J001).Replace("XPOS,,,,10.5,20.0,30.0", xpos).Replace(",", separator), True, samples)

        Assert.Equal(status, samples(0).Status)
        If status = 1 Then Assert.Equal("7,Nominal,J001,2026-12-15 08:00:00,HOLE1,X,10,9.5,10.5,10.1,", TableRows(folder, "Nominal")(0))
    End Sub

    <Fact>
    Public Sub NoFileNameOrAForeignFileReturnsZeroWithNoRecord()
        Assert.Equal(0, DcsHostProgram.RunTranslate(New brisaDex.brisaDex_Plugin(), "", False, 7, "", 0, Table(folder), Path.Combine(folder, "host.log"), samples))
        Assert.Null(samples)

        Assert.Equal(0, Load(folder, (Head & J001).Replace("DCSDB2 v", "DCSDB3 v"), True, samples))
        Assert.Null(samples)
    End Sub

    <Theory>
    <InlineData("no XPOS line", "error could not determine culture settings")>
    <InlineData(Nothing, "")>
    <InlineData("header only", "No samples found")>
    Public Sub UnreadableFilesEndInOneFailedRecord(ByVal kind As String, ByVal errorText As String)
        ' ZPOS leaves the file with no XPOS line. Nothing writes no part.csv, which is absent from
        ' the fresh folder, and its empty errorText always matches. Head alone has no sample row.
        Dim text As String = If(kind = "header only", Head, If(kind Is Nothing, Nothing, (Head & J001).Replace("XPOS", "ZPOS")))

        Load(folder, text, False, samples)

        Assert.Equal(-9, Assert.Single(samples).Status)
        Assert.StartsWith("File could not be read:" & Path.Combine(folder, "part.csv") & ", error: ", samples(0).ReportSentMessage)
        Assert.Contains(errorText, samples(0).ReportSentMessage)
    End Sub

    <Fact>
    Public Sub UnparsableDateTakesTheFileTime()
        Load(folder, Head & "J001,someday,noon,A,10.1,20.2,5.1", True, samples)

        ' someday and noon do not parse, so the sample time is expected to be the data file's last
        ' write time.
        Assert.Equal(File.GetLastWriteTime(Path.Combine(folder, "part.csv")), samples(0).S_DateTime)
    End Sub
End Class
