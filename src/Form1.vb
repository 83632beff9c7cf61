' Edits fixed-position 32-bit big-endian integers inside a chosen file. The open handler stores
' the picked path in Filepath and calls ReadFile, which loads each value from its byte offset into
' a text box or integer input. The save handler passes the same path to Writer, which writes the
' edited values back at the same offsets, and the reset handler clears the path and the controls.
' ReadFile and Writer must use the same offset for each control, or a save would put a value
' somewhere other than where it was read.
Imports DevComponents.DotNetBar

Public Class Form1
    Inherits Office2007Form
    ''' <summary>
    ''' The open handler sets this before the read is attempted, so it holds the path even if that
    ''' read fails; ButtonItem5 sets it back to Nothing, and the save handler uses whatever is held
    ''' here.
    ''' </summary>
    Dim Filepath As String = Nothing
    Private Sub ReadFile(ByVal Filepath As String)
        Dim GpdFile As New PackageIO.Reader(Filepath, PackageIO.Endian.Big, 0)
        With GpdFile
            Try
                ' Assigning an Int32 to Text relies on implicit conversion to its decimal string.
                .Position = 30895
                TextBoxItem1.Text = GpdFile.ReadInt32
                .Position = 31399
                TextBoxItem2.Text = GpdFile.ReadInt32
                .Position = 31439
                TextBoxItem3.Text = GpdFile.ReadInt32
                .Position = 31391
                TextBoxItem4.Text = GpdFile.ReadInt32
                .Position = 31407
                TextBoxItem5.Text = GpdFile.ReadInt32
                .Position = 31423
                TextBoxItem6.Text = GpdFile.ReadInt32
                .Position = 30723
                TextBoxItem7.Text = GpdFile.ReadInt32

                ' These eight values sit 8 bytes apart starting at 30835, so IntegerInput5 reads
                ' at 30835 + 4*8 = 30867; TextBoxItem1 at 30895 starts right after IntegerInput8's
                ' four bytes at 30891.
                .Position = 30835
                IntegerInput1.Value = GpdFile.ReadInt32
                .Position = 30843
                IntegerInput2.Value = GpdFile.ReadInt32
                .Position = 30851
                IntegerInput3.Value = GpdFile.ReadInt32
                .Position = 30859
                IntegerInput4.Value = GpdFile.ReadInt32
                .Position = 30867
                IntegerInput5.Value = GpdFile.ReadInt32
                .Position = 30875
                IntegerInput6.Value = GpdFile.ReadInt32
                .Position = 30883
                IntegerInput7.Value = GpdFile.ReadInt32
                .Position = 30891
                IntegerInput8.Value = GpdFile.ReadInt32

                .Position = 9308
                IntegerInput9.Value = GpdFile.ReadInt32

            Finally
                ' Closing in Finally releases the file even when a read throws part-way through.
                .Close()
            End Try
        End With
    End Sub


    Private Sub Writer(ByVal Filepath As String)
        Dim GpdFile As New PackageIO.Writer(Filepath, PackageIO.Endian.Big, 0)
        With GpdFile
            Try
                ' Each text box's text is implicitly converted to an integer before it is written;
                ' text that does not parse, including the empty text left by the reset handler,
                ' throws here, skips the remaining writes, and the exception reaches the save
                ' handler's message box.
                .Position = 30895
                .WriteInt32(TextBoxItem1.Text)
                .Position = 31399
                .WriteInt32(TextBoxItem2.Text)
                .Position = 31439
                .WriteInt32(TextBoxItem3.Text)
                .Position = 31391
                .WriteInt32(TextBoxItem4.Text)
                .Position = 31407
                .WriteInt32(TextBoxItem5.Text)
                .Position = 31423

                .WriteInt32(TextBoxItem6.Text)
                .Position = 30723

                .WriteInt32(TextBoxItem7.Text)
                .Position = 30835
                .WriteInt32(IntegerInput1.Value)
                .Position = 30843
                .WriteInt32(IntegerInput2.Value)
                .Position = 30851
                .WriteInt32(IntegerInput3.Value)
                .Position = 30859
                .WriteInt32(IntegerInput4.Value)
                .Position = 30867
                .WriteInt32(IntegerInput5.Value)
                .Position = 30875
                .WriteInt32(IntegerInput6.Value)
                .Position = 30883
                .WriteInt32(IntegerInput7.Value)
                .Position = 30891
                .WriteInt32(IntegerInput8.Value)

                .Position = 9308
                .WriteInt32(IntegerInput9.Value)

            Finally
                .Close()
            End Try
        End With
    End Sub

    Private Sub ButtonItem2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem2.Click
        Dim OpenGPD As New OpenFileDialog
        OpenGPD.Title = "Open GPD"
        OpenGPD.Filter = "Lode Runner (*.Gpd)|*.Gpd"
        ' The panels are enabled only after a successful read; a cancelled dialog disables them,
        ' and a failed read exits early and leaves them as they were.
        If OpenGPD.ShowDialog() = DialogResult.OK Then
            Filepath = OpenGPD.FileName
            Try
                ReadFile(Filepath)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Open")
                Exit Sub
            End Try
            ItemPanel1.Enabled = True
            SuperTabControl1.Enabled = True
        Else
            ItemPanel1.Enabled = False
            SuperTabControl1.Enabled = False
        End If

    End Sub

    Private Sub ButtonItem3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem3.Click
        Try
            Writer(Filepath)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save")
        End Try
    End Sub

    Private Sub ButtonItem4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem4.Click
        MsgBox("Creator: SaveToolMaker" & vbLf & vbLf & Me.ProductName & vbLf & vbLf & Me.ProductVersion & vbLf & vbLf & "Please Visit: www.modding-forum.example", MsgBoxStyle.Information, "About")
    End Sub

    Private Sub ButtonItem5_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem5.Click
        ' Clears the path and zeroes every field but leaves the panels' enabled state unchanged.
        Filepath = Nothing
        TextBoxItem1.Text = Nothing
        TextBoxItem2.Text = Nothing
        TextBoxItem3.Text = Nothing
        TextBoxItem4.Text = Nothing
        TextBoxItem5.Text = Nothing
        TextBoxItem6.Text = Nothing
        TextBoxItem7.Text = Nothing

        IntegerInput1.Value = 0
        IntegerInput2.Value = 0
        IntegerInput3.Value = 0
        IntegerInput4.Value = 0
        IntegerInput5.Value = 0
        IntegerInput6.Value = 0
        IntegerInput7.Value = 0
        IntegerInput8.Value = 0

        IntegerInput9.Value = 0
    End Sub

    Private Sub ButtonItem1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem1.Click

    End Sub
End Class
