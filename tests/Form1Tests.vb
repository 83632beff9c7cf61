Imports System.IO
Imports System.Reflection
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports Xunit

''' <summary>
''' The jobs, through Form1's own handlers and ReadFile, on files made in a temporary folder. Open's
''' dialog is modal, so a test sets Filepath and calls ReadFile as the Open handler does.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Private as well as public instance members are needed, since the tests reach Form1's
    ''' controls, handlers, Filepath field and ReadFile by name.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ' Form1.ReadFile's offsets: the seven Journey fields, then the nine Hang On counters.
    Private Shared ReadOnly Offsets As Integer() = {30895, 31399, 31439, 31391, 31407, 31423, 30723,
        30835, 30843, 30851, 30859, 30867, 30875, 30883, 30891, 9308}
    ''' <summary>
    ''' Each value differs from its neighbours and includes a negative and Integer.MaxValue, so sign
    ''' and all four bytes of each field are checked.
    ''' </summary>
    Private Shared ReadOnly Stored As Integer() = {11, 222, 3333, -44444, 555555, 6666666, 77777777,
        1, 2, 3, 4, 5, 6, 7, 8, Integer.MaxValue}
    ''' <summary>
    ''' Every entry differs from its Stored counterpart, so a field that Save skips leaves bytes
    ''' that cannot match Expected.
    ''' </summary>
    Private Shared ReadOnly Edited As Integer() = {-1, 20, 300, 4000, 50000, 600000, 7000000,
        10, -20, 30, 40, 50, 60, 70, 80, Integer.MinValue}

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own random folder, which
    ''' Dispose deletes with its contents.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly Form As New Lode_Runner.Form1()

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' GetProperty returns Nothing for an unknown name, so a misspelt member fails here with a
    ''' NullReferenceException.
    ''' </summary>
    Private Shared Function Member(ByVal Target As Object, ByVal Name As String) As Object
        Return Target.GetType().GetProperty(Name, Flags).GetValue(Target)
    End Function

    ''' <summary>
    ''' Args must match the method's parameters in count and type, or the reflected call throws.
    ''' </summary>
    Private Sub Invoke(ByVal Name As String, ParamArray Args As Object())
        GetType(Lode_Runner.Form1).GetMethod(Name, Flags).Invoke(Form, Args)
    End Sub

    ''' <summary>
    ''' Handlers take (sender, e), so the form stands in as sender.
    ''' </summary>
    Private Sub Click(ByVal Item As String)
        Invoke(Item & "_Click", Form, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Clicks the item and returns the title of the message box that it shows, closing the box;
    ''' Nothing if none shows.
    ''' </summary>
    Private Function ClickForMessage(ByVal Item As String) As String
        Dim Title As String = Nothing
        ' Click blocks until a modal box closes, so the box can only be closed from a tick raised
        ' while that box runs its own message loop.
        Dim Timer As New Timer With {.Interval = 100}
        AddHandler Timer.Tick, Sub()
                                   ' ToList copies OpenForms first, because closing a form changes
                                   ' the collection during the loop; if several forms close, the
                                   ' last title is kept.
                                   For Each Shown As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       Title = Shown.Text
                                       Shown.Close()
                                   Next
                               End Sub
        ' If no box shows, Click returns without ticks running, and Title stays Nothing.
        Timer.Start()
        Click(Item)
        ' Disposing stops the timer so that it cannot close forms later in the test.
        Timer.Dispose()
        Return Title
    End Function

    ''' <summary>A file of filler bytes with the values at the offsets, big-endian.</summary>
    Private Function MakeFile(ByVal Values As Integer()) As String
        ' 32768 bytes cover the highest offset, 31439, plus its four bytes.
        Dim Bytes(32767) As Byte
        For I As Integer = 0 To Bytes.Length - 1
            ' The filler varies with position, so untouched bytes are known exactly; for example I
            ' = 40 gives 280 Mod 251 = 29.
            Bytes(I) = CByte(I * 7 Mod 251)
        Next
        Place(Bytes, Values, Offsets.Length)
        ' Every call writes the same name, so a second file in one test replaces the first.
        Dim Filepath As String = Path.Combine(Folder, "save.Gpd")
        File.WriteAllBytes(Filepath, Bytes)
        Return Filepath
    End Function

    ''' <summary>Puts the first Count values at their offsets, big-endian.</summary>
    Private Shared Sub Place(ByVal Bytes As Byte(), ByVal Values As Integer(), ByVal Count As Integer)
        For N As Integer = 0 To Count - 1
            For K As Integer = 0 To 3
                ' Shifts are arithmetic on negatives, but And &HFF keeps one byte: -44444 is
                ' &HFFFF5264, placed as FF FF 52 64.
                Bytes(Offsets(N) + K) = CByte((Values(N) >> (24 - 8 * K)) And &HFF)
            Next
        Next
    End Sub

    Private Sub Open(ByVal Filepath As String)
        ' Filepath is set before ReadFile, as the Open handler does.
        GetType(Lode_Runner.Form1).GetField("Filepath", Flags).SetValue(Form, Filepath)
        Invoke("ReadFile", Filepath)
    End Sub

    Private Function TextBox(ByVal N As Integer) As TextBoxItem
        Return DirectCast(Member(Form, "TextBoxItem" & N), TextBoxItem)
    End Function

    Private Function Input(ByVal N As Integer) As IntegerInput
        Return DirectCast(Member(Form, "IntegerInput" & N), IntegerInput)
    End Function

    ''' <summary>The sixteen fields as text, in the order of Offsets.</summary>
    Private Function Fields() As String()
        ' Seven Journey texts, then nine counters, matching the order of Offsets and of Stored.
        Return Enumerable.Range(1, 7).Select(Function(N) TextBox(N).Text).Concat(
            Enumerable.Range(1, 9).Select(Function(N) CStr(Input(N).Value))).ToArray()
    End Function

    Private Sub Enter(ByVal Values As Integer())
        For N As Integer = 1 To 7
            TextBox(N).Text = CStr(Values(N - 1))
        Next
        For N As Integer = 1 To 9
            ' N + 6 maps counter 1 to index 7, the first counter value.
            Input(N).Value = Values(N + 6)
        Next
    End Sub

    <Fact>
    Public Sub StartMakesForm1WithItsResourcesAndPanelsDisabled()
        ' True allows the non-public constructor of MyApplication.
        Dim App As Object = Activator.CreateInstance(GetType(Lode_Runner.Form1).Assembly.GetType("Lode_Runner.My.MyApplication"), True)
        App.GetType().GetMethod("OnCreateMainForm", Flags).Invoke(App, Nothing)
        Dim Main As Lode_Runner.Form1 = DirectCast(Member(App, "MainForm"), Lode_Runner.Form1)
        Assert.NotNull(DirectCast(Member(Main, "ButtonItem2"), ButtonItem).Icon)
        Assert.NotNull(DirectCast(Member(Main, "ButtonItem3"), ButtonItem).Image)
        Assert.NotNull(DirectCast(Member(Main, "ButtonItem5"), ButtonItem).Image)
        Assert.False(DirectCast(Member(Main, "ItemPanel1"), ItemPanel).Enabled)
        Assert.False(DirectCast(Member(Main, "SuperTabControl1"), SuperTabControl).Enabled)
        Main.Dispose()
    End Sub

    <Fact>
    Public Sub OpenShowsTheValuesAtTheirOffsets()
        Open(MakeFile(Stored))
        Assert.Equal(Stored.Select(Function(Value) CStr(Value)), Fields())
    End Sub

    <Fact>
    Public Sub SaveWritesTheFieldsBackInPlace()
        Dim Filepath As String = MakeFile(Stored)
        Dim Expected As Byte() = File.ReadAllBytes(Filepath)
        ' Expected holds all sixteen edited values in place and the filler elsewhere.
        Place(Expected, Edited, Offsets.Length)
        Open(Filepath)
        Enter(Edited)
        ' A successful save shows no message box.
        Assert.Null(ClickForMessage("ButtonItem3"))
        Assert.Equal(Expected, File.ReadAllBytes(Filepath))
    End Sub

    <Fact>
    Public Sub SaveStopsAtAnEmptyJourneyField()
        Dim Filepath As String = MakeFile(Stored)
        Dim Expected As Byte() = File.ReadAllBytes(Filepath)
        ' Only the first three fields reach the file: Save stops at the emptied fourth, so the
        ' counters stay unwritten too.
        Place(Expected, Edited, 3)
        Open(Filepath)
        Enter(Edited)
        TextBox(4).Text = ""
        Assert.Equal("Save", ClickForMessage("ButtonItem3"))
        Assert.Equal(Expected, File.ReadAllBytes(Filepath))
    End Sub

    <Fact>
    Public Sub CloseClearsTheFieldsAndForgetsTheFile()
        Dim Filepath As String = MakeFile(Stored)
        Dim Expected As Byte() = File.ReadAllBytes(Filepath)
        Open(Filepath)
        Click("ButtonItem5")
        ' After Close the text boxes are empty and every counter reads 0.
        Assert.Equal(Enumerable.Repeat("", 7).Concat(Enumerable.Repeat("0", 9)), Fields())
        ' With no file open, Save shows a box titled Save and writes nothing.
        Assert.Equal("Save", ClickForMessage("ButtonItem3"))
        Assert.Equal(Expected, File.ReadAllBytes(Filepath))
    End Sub
End Class
