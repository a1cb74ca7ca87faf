''' <summary>
''' The program's jobs, through the real Form1 and its buttons, with the readers' stand-in of
''' stubs/ and a field file that each test writes.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Temporary file that the constructor publishes through the XID_FIELD environment variable;
    ''' each test rewrites it with Field before clicking, and Dispose deletes it.
    ''' </summary>
    ReadOnly fieldFile As String = Path.GetTempFileName()
    ''' <summary>
    ''' Kept so that Dispose can put the real standard error back after the test has captured it.
    ''' </summary>
    ReadOnly standardError As TextWriter = Console.Error
    ReadOnly printed As New StringWriter()
    ReadOnly form As New Form1()

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own field file, capture
    ''' buffer and form; the variable and the capture are set before the form is shown.
    ''' </summary>
    Public Sub New()
        Environment.SetEnvironmentVariable("XID_FIELD", fieldFile)
        Console.SetError(printed)
        form.Show()
    End Sub

    ''' <summary>
    ''' Undoes the constructor: closes the form, restores standard error, removes the temporary
    ''' file.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        Console.SetError(standardError)
        File.Delete(fieldFile)
    End Sub

    ''' <summary>
    ''' Overwrites the whole file, so a test can call it again to replace the devices seen by the
    ''' next click.
    ''' </summary>
    Sub Field(ParamArray lines As String())
        File.WriteAllLines(fieldFile, lines)
    End Sub

    ''' <summary>
    ''' Clicks happen in the order given, so DetectDevices must come before FindTags; Find searches
    ''' nested controls and takes the first match, failing with an index error when no control has
    ''' that name.
    ''' </summary>
    Sub Click(ParamArray buttons As String())
        For Each name In buttons
            DirectCast(form.Controls.Find(name, True)(0), Button).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Flattens each row into its cells joined by "|"; an empty last cell leaves a trailing bar, as
    ''' in "ISO14443A|04A1B2C3|".
    ''' </summary>
    Function Rows(list As String) As String()
        Return DirectCast(form.Controls.Find(list, True)(0), ListView).Items.Cast(Of ListViewItem) _
            .Select(Function(row) String.Join("|", row.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(cell) cell.Text))) _
            .ToArray()
    End Function

    ''' <summary>
    ''' Empty entries are dropped, so a final newline adds no blank line.
    ''' </summary>
    Function PrintedLines() As String()
        Return printed.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ReadOnly twoReaders As String() = {"# two readers", "reader RD-400 0001 COM3", "reader RD-500 0002 USB1"}

    ReadOnly eachStandard As String() = {
        "reader RD-400 0001 COM3",
        "tag ISO14443A 04A1B2C3 text of A",
        "tag EPC_G2C1UHF 3000E200 text of EPC",
        "reader RD-500 0002 USB1",
        "tag ISO14443B 5A6B7C8D text of B",
        "tag ISO15693 E0040100 text of 15693"}

    <Fact>
    Sub StartMakesForm1TheMainForm()
        ' My.MyApplication is not public, so it is created and its protected OnCreateMainForm is
        ' invoked by reflection.
        Dim app = DirectCast(Activator.CreateInstance(GetType(Form1).Assembly.GetType("demo_vb.My.MyApplication"), True),
                             ApplicationServices.WindowsFormsApplicationBase)
        app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Assert.IsType(Of Form1)(app.ApplicationContext.MainForm)
    End Sub

    <Fact>
    Sub DetectDevicesListsEachReaderInTheFileOrder()
        Field(twoReaders)
        Click("DetectDevices")
        Assert.Equal({"RD-400|0001|COM3", "RD-500|0002|USB1"}, Rows("DevicesList"))

        ' A second detection after changing the file must clear the earlier rows instead of adding
        ' to them.
        Field("# no reader attached")
        Click("DetectDevices")
        Assert.Empty(Rows("DevicesList"))
    End Sub

    <Fact>
    Sub BeepBeepsEachDetectedReaderOnce()
        Field(twoReaders)
        Click("DetectDevices", "Beep")
        Assert.Equal({"0001 beep", "0002 beep"}, PrintedLines())
    End Sub

    <Fact>
    Sub LedBlinksEachDetectedReaderYellowThreeTimes()
        Field(twoReaders)
        Click("DetectDevices", "Led")
        Assert.Equal({"0001 signal x_eLed dnrLedColorYellow blink 3", "0002 signal x_eLed dnrLedColorYellow blink 3"}, PrintedLines())
    End Sub

    <Fact>
    Sub FindTagsListsTypeAndIdOfEachTagWithAnEmptyDataCell()
        Field(eachStandard)
        Click("DetectDevices", "FindTags")
        Assert.Equal({"ISO14443A|04A1B2C3|", "EPC_G2C1UHF|3000E200|", "ISO14443B|5A6B7C8D|", "ISO15693|E0040100|"}, Rows("TagsList"))
    End Sub

    <Fact>
    Sub ReadTagsFillsTheDataOfEachIsoTagButNotOfTheEpcOne()
        Field(eachStandard)
        Click("DetectDevices", "FindTags", "ReadTags")
        Assert.Equal({"ISO14443A|04A1B2C3|text of A", "EPC_G2C1UHF|3000E200|", "ISO14443B|5A6B7C8D|text of B", "ISO15693|E0040100|text of 15693"}, Rows("TagsList"))
    End Sub

    <Fact>
    Sub WriteDataWritesTheTextThatReadTagsThenShowsOnTheIsoTags()
        ' Tags of their own: what is written stays in the stand-in's field for the life of the process.
        Field("reader RD-400 0001 COM3", "tag ISO14443A W4A1 old A", "tag EPC_G2C1UHF W300 old EPC", "tag ISO15693 WE004 old 15693")
        ' The text must be set before WriteData is clicked.
        form.Controls.Find("TextData", True)(0).Text = "new text"
        Click("DetectDevices", "FindTags", "WriteData", "ReadTags")
        Assert.Equal({"ISO14443A|W4A1|new text", "EPC_G2C1UHF|W300|", "ISO15693|WE004|new text"}, Rows("TagsList"))
    End Sub

    <Fact>
    Sub FindTagsListsNothingBeforeDetectDevicesAndAtMostTenTags()
        ' Twelve tags, E001 to E012, because D2 pads i to two digits, so i = 3 gives "E003"; only
        ' the first ten are expected to be listed.
        Field({"reader RD-400 0001 COM3"}.Concat(Enumerable.Range(1, 12).Select(Function(i) $"tag ISO15693 E0{i:D2}")).ToArray())
        Click("FindTags")
        Assert.Empty(Rows("TagsList"))

        Click("DetectDevices", "FindTags")
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) $"ISO15693|E0{i:D2}|"), Rows("TagsList"))
    End Sub
End Class
