' Loads and saves the full parameter set of all 95 device nodes through a text file that holds one
' number per line. Saving fills the SetDevPara table with addresses 1 to AdrNo for each device
' that Devicechk reports; the values come from the device, or from SetData in demo mode. It then
' writes the table device by device. Loading reads such a file back into the same table and pushes
' it to each reported device through CopyPara, or into SetData and SetData2 in demo mode. Both
' actions refuse to start while any device shows the tested status bits. They disable the buttons
' and the MainDisp and SubDisp_Set forms and show ReadDisp as a progress window while they work.
Imports System.IO

Public Class SubDisp_AllLoadSave
    ''' <summary>
    ''' Shared by load, save and CopyPara: row is the device number 0 to 94 and column is the
    ''' parameter index, which the loops fill from 1, so row 95 and column 0 are never used.
    ''' </summary>
    Dim SetDevPara(95, ACx_INT.AdrNo) As Short                             'Setting data

    '***************************************************
    '  Click Button                                    *
    '***************************************************
    Private Sub BtnLoad_Click(sender As Object, e As EventArgs) Handles BtnLoad.Click ' Click "Load Button"
        Dim DevCnt As Integer                                               ' Device counter
        Dim ChCnt As Integer                                                ' Channel counter
        Dim CpnData As String                                               ' Compare data
        Dim CommandADR As String                                            ' Command address
        ' These nine parameter indices are sent first, in this order, for every device; the second
        ' loop below then skips them so each one is written only once.
        Dim LoadADR() As Short = {26, 22, 23, 44, 45, 46, 47, 48, 84}
        Dim CopyADR As Integer                                              ' Command address

        Dim Devno, Comno As Integer                                         ' Lord counter
        Dim LineNo As Integer
        Dim FileData As String
        Dim Lord_i As Integer                                               ' Loop counter

        ' Every device is checked before anything is touched; one device with MonSTATUS1 bit
        ' &H2000, or with MonSTATUS2 bits &H1000 and &H2000 both set, aborts the whole load.
        For DevNo = 0 To 94

            If (MonSTATUS1(DevNo) And &H2000) = &H2000 Then
                MsgBox(My.Resources.msg502, MsgBoxStyle.Exclamation)
                Exit Sub
                '*** ANT ***
            ElseIf (MonSTATUS2(DevNo) And &H1000) = &H1000 And (MonSTATUS2(DevNo) And &H2000) = &H2000 Then
                MsgBox(My.Resources.msg503, MsgBoxStyle.Exclamation)
                Exit Sub
            End If


        Next

        CpnData = My.Resources.msg030

        ' Style 36 is question icon (32) plus Yes/No (4); MsgBox returns 6 for Yes, so any other
        ' answer leaves the method without loading.
        Lord_i = MsgBox(CpnData, 36, Nothing)                               ' Change parameter? Yes (6), No (7)

        If Lord_i = 6 Then

            With Me.OpenFileDialog1
                Try

                    OpenFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath & "\Setdata\"
                    .Filter = "*.tdf(TextDataFile)|*.tdf"
                    .DefaultExt = ".tdf"
                    .FileName = ""

                    If .ShowDialog() = DialogResult.OK Then

                        ' Files shorter than 100000 bytes are rejected before any data is read or
                        ' sent, so a truncated file never reaches the devices.
                        If FileLen(.FileName) < 100000 Then
                            MsgBox(My.Resources.msg036, MsgBoxStyle.Exclamation)                'Can not read file
                            Exit Sub
                        End If

                        BtnLoad.Enabled = False
                        BtnSave.Enabled = False
                        BtnCancel.Enabled = False

                        Dim sr As New System.IO.StreamReader(.FileName)

                        Dim LoardCnt As Integer = 0                             ' Loard Counter

                        ' This first pass only counts lines; the stream is closed and the file is
                        ' read again below with FileOpen and Input.
                        While sr.EndOfStream = False
                            sr.ReadLine()
                            LoardCnt = LoardCnt + 1                     ' Get line counter

                        End While
                        Console.WriteLine(LoardCnt)                     ' Show line counter
                        ' Lines per device, since the save writes 95 blocks of equal length; for
                        ' example 11400 lines give 120 values per device, and CInt rounds any
                        ' remainder to the nearest whole count.
                        LoardCnt = CInt(LoardCnt / 95)

                        sr.Close()                                              ' Close File

                        ACx_INT.ReadState = 2                                   ' Set Read condition

                        ReadDisp.Show()                                         ' Show reading
                        ReadDisp.Refresh()                                      ' Refresh display
                        MainDisp.Enabled = False                                ' Stop mouse click
                        SubDisp_Set.Enabled = False                             ' Stop mouse click
                        ' The progress maximum reserves AdrNo + 1 steps per device from
                        ' ACx_INT.DevCnt, while the value set further down uses the local DevCnt,
                        ' which counts only the devices written so far.
                        ReadDisp.WaitBar.Maximum = ACx_INT.DevCnt * (ACx_INT.AdrNo + 1)      ' Progress bar setting


                        FileData = ""
                        ' Lord_i now holds the VB file number instead of the earlier MsgBox
                        ' answer; the Catch block closes whatever number it holds.
                        Lord_i = FreeFile()                                     ' Lord counter
                        FileOpen(Lord_i, .FileName, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                        Devno = 0
                        ' Fills SetDevPara(Devno, 1..LoardCnt) for all 95 devices in file order,
                        ' whether or not the device is present; Val turns each field into a
                        ' number, and a field that is not numeric becomes 0.
                        Do                                                      ' Setting data
                            For LineNo = 1 To LoardCnt                            ' Loard parameter Max counter
                                Input(Lord_i, FileData)                         ' Read a line
                                SetDevPara(Devno, LineNo) = Val(FileData)       ' Get data on the way
                            Next
                            Application.DoEvents()                              ' Check command from R232C
                            Devno = Devno + 1
                        Loop Until Devno = 95

                        Devno = 0
                        Do
                            ' Only devices with a nonzero Devicechk result receive data; the rows
                            ' of absent devices are read from the file but are never used.
                            If Devicechk(Devno) <> 0 Then                       ' Check device
                                Comno = 0
                                Do
                                    ' In demo mode the value goes straight into both display
                                    ' tables and nothing is sent; otherwise CopyPara sends
                                    ' SetDevPara(Devno, address) to the device.
                                    If Demoflg = True Then
                                        SetData(Devno, LoadADR(Comno)) = SetDevPara(Devno, LoadADR(Comno))
                                        SetData2(Devno, LoadADR(Comno)) = SetDevPara(Devno, LoadADR(Comno))
                                        datachangeflg = True
                                    Else
                                        CopyPara(Devno, LoadADR(Comno))
                                    End If
                                    Application.DoEvents()
                                    Comno = Comno + 1
                                Loop Until Comno = 9

                                For LineNo = 1 To LoardCnt
                                    CopyADR = LineNo
                                    ' The empty cases skip the nine addresses already sent through
                                    ' LoadADR; every other index from 1 to LoardCnt goes down the
                                    ' same demo or CopyPara path.
                                    Select Case CopyADR
                                        Case 26 'LoadADR(0)
                                        Case 22 'LoadADR(1)
                                        Case 23 'LoadADR(2)
                                        Case 44 'LoadADR(3)
                                        Case 45 'LoadADR(4)
                                        Case 46 'LoadADR(5)
                                        Case 47 'LoadADR(6)
                                        Case 48 'LoadADR(7)
                                        Case 84 'LoadADR(8)
                                        Case Else
                                            If Demoflg = True Then
                                                SetData(Devno, LineNo) = SetDevPara(Devno, LineNo)
                                                SetData2(Devno, LineNo) = SetDevPara(Devno, LineNo)
                                                datachangeflg = True
                                            Else
                                                CopyPara(Devno, CopyADR)
                                            End If

                                    End Select
                                    ' Example: the third present device (DevCnt 2) with AdrNo 120
                                    ' at LineNo 5 sets the bar to 2 * 121 + 5 = 247.
                                    ReadDisp.WaitBar.Value = DevCnt * (ACx_INT.AdrNo + 1) + LineNo '  Setting progress bar valuef

                                Next
                                DevCnt = DevCnt + 1                             ' Count one device
                            End If
                            Application.DoEvents()                              ' Check command from R232C
                            Devno = Devno + 1
                        Loop Until Devno = 95
                        FileClose(Lord_i)                                       ' Close file

                        MainDisp.Enabled = True
                        SubDisp_Set.Enabled = True
                        ReadDisp.Close()

                        ChCnt = 1
                        DevCnt = 0
                        datachangeflg = True                                    ' Data change state

                        MainDisp.Enabled = True
                        SubDisp_Set.Enabled = True                              ' Start mouse click
                        ReadDisp.Close()                                        ' Close reading

                        ' Clearing SetDataRead for all 95 devices comes before the channel re-read
                        ' below.
                        For Devno = 0 To 94
                            ACx_INT.SetDataRead(DevNo) = 0                      ' Clear data read
                        Next


                        ' Example: SelCh 5, SelCh2 5, SelCh3 7 gives ChCnt 2; SelCh 1, SelCh2 2,
                        ' SelCh3 1 gives ChCnt 3, because only neighbouring pairs are compared
                        ' here.
                        If SelCh = SelCh2 And SelCh2 = SelCh3 Then              ' Simple equeal channel
                            ChCnt = 1
                        ElseIf SelCh <> SelCh2 And SelCh2 <> SelCh3 Then        ' Non equal channel
                            ChCnt = 3                                           ' Get all data
                        Else
                            ChCnt = 2
                        End If

                        ' The second progress phase is sized by channel count, so ReadDisp is
                        ' shown again with a new maximum and ReadState 0.
                        ReadDisp.WaitBar.Maximum = ChCnt * ACx_INT.AdrNo

                        ReadState = 0                                           ' Set read condition

                        ReadDisp.Show()                                         ' Show reading
                        ReadDisp.Refresh()                                      ' Refresh display
                        MainDisp.Enabled = False                                ' Stop mouse click
                        SubDisp_Set.Enabled = False                             ' Stop mouse click

                        DevCnt = 0
                        If Demoflg = False Then                                 ' TEST MODE OFF

                            ' DevCnt is 0 for the first call and goes up by one before each
                            ' further call; with SelCh 5, SelCh2 5, SelCh3 7 the calls are (5, 2,
                            ' 0) and (7, 2, 1).
                            Setdata_read(SelCh, ChCnt, DevCnt)                  ' Read setting data
                            If SelCh <> SelCh2 Then                             ' Non equal channel
                                DevCnt = DevCnt + 1
                                Setdata_read(SelCh2, ChCnt, DevCnt)             ' Read setting data
                            End If

                            ' SelCh3 is read when it differs from either of the others, so with 1,
                            ' 2, 1 channel 1 is read a second time at DevCnt 2.
                            If SelCh <> SelCh3 Or SelCh2 <> SelCh3 Then         ' Non equal channel
                                DevCnt = DevCnt + 1
                                Setdata_read(SelCh3, ChCnt, DevCnt)             ' Read setting data
                            End If
                        End If

                        MainDisp.Enabled = True                                 ' Start mouse click
                        SubDisp_Set.Enabled = True                              ' Start mouse click
                        ReadDisp.Close()                                        ' Close reading
                        datachangeflg = True
                        MsgBox(My.Resources.msg031, MsgBoxStyle.Information, My.Resources.msg032)                 ' Put data is saved
                        BtnCancel.Enabled = True
                        BtnLoad.Enabled = True
                        BtnSave.Enabled = True

                    Else
                        BtnLoad.Enabled = True
                        BtnSave.Enabled = True
                        BtnCancel.Enabled = True
                    End If

                Catch ex As Exception
                    ' Error handling
                    If Lord_i <> 0 Then FileClose(Lord_i)
                    ' Any exception in the dialog, file or device steps ends here; the buttons and
                    ' both forms are re-enabled and ReadDisp is closed, but values already sent to
                    ' devices stay sent.
                    MsgBox(My.Resources.msg436 & vbCrLf & My.Resources.msg438, MsgBoxStyle.Critical, My.Resources.msg007)      '  Data load error!
                    BtnLoad.Enabled = True
                    BtnSave.Enabled = True
                    BtnCancel.Enabled = True
                    MainDisp.Enabled = True                                             ' Start mouse click
                    SubDisp_Set.Enabled = True                                          ' Start mouse click
                    ReadDisp.Close()                                                    ' Close reading
                End Try
            End With

        End If
    End Sub
    ''' <summary>
    ''' Sends one stored value, SetDevPara(DevNo, ComNo), to one device and reports the result only
    ''' through datachangeflg or the MainDisp lock indication.
    ''' </summary>
    Public Sub CopyPara(ByVal DevNo As Integer, ByVal ComNo As Short)
        Dim CommandADR As String                                    ' Command address
        Dim SndData As String
        Dim SndData2 As String
        Dim SndData3 As String
        Dim RcvStatus As String                                     ' Return status
        Dim RcvCmdData As String                                    ' Return command data
        Dim NodeString As String                                    ' Channel string
        Dim NodeCode As Char                                        ' Node No
        ' A device with MonSTATUS1 bit &H2000 set is skipped silently, so that parameter stays
        ' unchanged on it.
        If (MonSTATUS1(DevNo) And &H2000) = &H2000 Then
            Exit Sub            '' モニタリングラーニング中は間引き
        End If

        ' The timeout on the shared port is set on every call, so index 21 gets 2500 and the next
        ' call restores ACx_INT.Timeout.
        If ComNo = 21 Then
            ACx_INT.ACxCom.TimeOut = 2500
        Else
            ACx_INT.ACxCom.TimeOut = CInt(ACx_INT.Timeout)
        End If
        ' Both fields are padded to four hex digits; for example a value of 300 gives Hex$ "12C",
        ' padded to "000012C", and Right keeps "012C".
        CommandADR = Strings.Right("0000" & Hex$(ACx_INT.CommandAdr(CShort(ComNo))), 4)        ' Command address
        SndData = Strings.Right("0000" & Hex$(SetDevPara(DevNo, ComNo)), 4)                    ' Command address

        ' Node characters start at space: device 0 is Chr(32), device 1 is "!" and device 94 is
        ' "~".
        NodeCode = Chr(32 + DevNo)                                      ' Node data
        NodeString = NodeCode

        ' The command field is "P" here, where the save path sends " " with empty data to read a
        ' value back.
        RcvCmdData = ACx_INT.Sendcomm(NodeString, " ", "P", CommandADR, SndData, 3)        ' Send and receive
        RcvStatus = Strings.Left(RcvCmdData, 1)                         ' Get return status
        ' Only the first reply character is tested; replies that are neither ACK nor NAK fall
        ' through with no flag or message.
        Select Case RcvStatus
            Case Chr(CharASCII.ACK)                                     ' Acknowledge
                datachangeflg = True                                    ' Set data change flag

            Case Chr(CharASCII.NAK)                                     ' Not Acknowledge
                ' A NAK whose third character is "5" shows MainDisp.GroupBox2 and beeps; other NAK
                ' codes are ignored.
                If Mid(RcvCmdData, 3, 1) = "5" Then                     ' FB locked , request B by exec
                    MainDisp.GroupBox2.Visible = True                   ' Change button
                    Beep()                                              ' Error beep
                End If

        End Select

    End Sub
    ''' <summary>
    ''' Reads every parameter of the present devices into SetDevPara, then writes the table to a
    ''' chosen .tdf file and marks it read-only.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click   ' Click "save button"
        Dim DevCnt As Integer                                               ' Device counter
        Dim Devno As Integer

        Dim DataByte As UInteger                                            ' Data byte
        Dim Devset As String                                                ' Writting file
        Dim NodeString, CommandADR As String                                ' Reading node and command adddress
        Dim RcvCmdData As String                                            ' Return data
        Dim RcvStatus As String                                             ' Return status
        Dim Comno As Short
        Dim LineNo As Short
        Dim Lord_i As String                                                ' Lord counter
        Dim filemode As FileAttribute

        ' Same all-device status check as the load, with its own messages; nothing is disabled yet
        ' if it exits here.
        For DevNo = 0 To 94

            If (MonSTATUS1(DevNo) And &H2000) = &H2000 Then
                MsgBox(My.Resources.msg500, MsgBoxStyle.Exclamation)
                Exit Sub
                '*** ANT *** 
            ElseIf (MonSTATUS2(DevNo) And &H1000) = &H1000 And (MonSTATUS2(DevNo) And &H2000) = &H2000 Then
                MsgBox(My.Resources.msg501, MsgBoxStyle.Exclamation)
                Exit Sub
            End If

        Next

        BtnLoad.Enabled = False
        BtnSave.Enabled = False
        BtnCancel.Enabled = False

        ' ReadState 1 marks the device read for the save; the load uses 2 and then 0.
        ReadState = 1                                                       ' Set read condition

        ReadDisp.Show()                                                     ' Show reading
        ReadDisp.Refresh()                                                  ' Refresh display
        MainDisp.Enabled = False                                            ' Stop mouse click
        SubDisp_Set.Enabled = False                                         ' Stop mouse click
        ReadDisp.WaitBar.Maximum = ACx_INT.DevCnt * (ACx_INT.AdrNo + 1)     ' Progress bar setting

        ' Absent devices still produce a row of zeros, so the file always holds 95 blocks of AdrNo
        ' lines, which the load relies on when it divides by 95.
        For DevNo = 0 To 94
            If Devicechk(DevNo) <> 0 Then                                   ' Check device
                For Comno = 1 To ACx_INT.AdrNo
                    If Demoflg = True Then
                        SetDevPara(Devno, Comno) = SetData(Devno, Comno)
                    Else
                        ' Index 108 is never read: the counter jumps to 109, which is read in this
                        ' pass, and Next continues at 110, so slot 108 keeps its earlier value.
                        If Comno = 108 Then
                            Comno = Comno + 1
                        End If
                        CommandADR = Strings.Right("0000" & Hex$(ACx_INT.CommandAdr(Comno)), 4)    ' Command address
                        RcvCmdData = ACx_INT.Sendcomm(Chr(32 + Devno), " ", " ", CommandADR, "", 3)    ' Send and receive
                        RcvStatus = Strings.Left(RcvCmdData, 1)             ' Get return status
                        Select Case RcvStatus
                            Case Chr(CharASCII.ACK)                         ' Acknowledge
                                ' On ACK the first data field of the reply is parsed as hex
                                ' through the "&H" prefix and stored.
                                SetDevPara(Devno, Comno) = Val("&H" & ACx_INT.ACxCom.GetNData(RcvCmdData, 1)) ' Get DEC data

                            ' Any non-ACK reply stores 0 for that index, so a failed read is saved
                            ' as a zero in the file.
                            Case Else                                       ' Get data error
                                SetDevPara(DevNo, Comno) = 0                ' Clear data error
                        End Select
                        ReadDisp.WaitBar.Value = DevCnt * (ACx_INT.AdrNo + 1) + Comno '  Setting progress bar valuef
                    End If
                    Application.DoEvents()                                  ' Check command from R232C
                Next
                DevCnt = DevCnt + 1                                         ' Count one device
            Else
                For Comno = 1 To ACx_INT.AdrNo
                    SetDevPara(Devno, Comno) = 0                            ' Fill read data to 0
                Next
            End If
            Application.DoEvents()                                          ' Check command from R232C
        Next

        MainDisp.Enabled = True
        SubDisp_Set.Enabled = True
        ReadDisp.Close()
        With Me.SaveFileDialog1
            Try
                SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath & "\Setdata\"
                .Filter = "*.tdf(TextDataFile)|*.tdf"
                .DefaultExt = "tdf"
                If (.ShowDialog() = DialogResult.OK) Then

                    ' When the file exists the user must confirm; Yes clears the read-only flag
                    ' that an earlier save set, because writing over it would otherwise fail.
                    If (Dir(.FileName) <> "") Then
                        Select Case MsgBox(My.Resources.msg050, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Nothing)
                            Case MsgBoxResult.Yes
                                filemode = filemode And Not FileAttribute.ReadOnly
                                File.SetAttributes(.FileName, filemode)
                            Case MsgBoxResult.No
                                MsgBox(My.Resources.msg051, MsgBoxStyle.OkOnly, Nothing)
                                BtnLoad.Enabled = True
                                BtnSave.Enabled = True
                                BtnCancel.Enabled = True
                                Exit Sub
                        End Select
                    End If
                    ' Devset is a String holding the FreeFile number, which is why the Catch block
                    ' tests it against "".
                    Devset = FreeFile()                                         ' Get file No
                    FileOpen(Devset, .FileName, OpenMode.Output)                ' Open file
                    ' Writing file
                    For Devno = 0 To 94
                        ' One value per line, device-major, indices 1 to AdrNo, matching the order
                        ' in which the load reads values back.
                        For Comno = 1 To ACx_INT.AdrNo
                            WriteLine(Devset, SetDevPara(DevNo, Comno))
                        Next
                    Next
                    FileClose(Devset)                                           ' Close file
                    ' The file is left read-only, so the next save to the same name goes through
                    ' the overwrite prompt above.
                    File.SetAttributes(.FileName, FileAttributes.ReadOnly)      ' Set read onlf
                    MsgBox(My.Resources.msg033, MsgBoxStyle.Information, My.Resources.msg034)                 ' Put data is saved
                    BtnLoad.Enabled = True
                    BtnSave.Enabled = True
                    BtnCancel.Enabled = True
                Else
                    BtnLoad.Enabled = True
                    BtnSave.Enabled = True
                    BtnCancel.Enabled = True
                End If
            Catch ex As Exception
                ' Closes the output file if it was opened and restores the buttons; the forms were
                ' already re-enabled before the dialog.
                If Devset <> "" Then FileClose(Devset)
                MsgBox(My.Resources.msg435 & vbCrLf & My.Resources.msg437, MsgBoxStyle.Critical, My.Resources.msg007)      '  Data load error!
                BtnLoad.Enabled = True
                BtnSave.Enabled = True
                BtnCancel.Enabled = True
            End Try
        End With


    End Sub
    ''' <summary>
    ''' Closes this form without touching device data or SetDevPara.
    ''' </summary>
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click ' Click "Cancel button"
        Me.Close()                                                          ' Close Confirmation mode
    End Sub
End Class
