''' <summary>
''' The PLC program as held by the program: loaded from and saved to the [PLC] section of .hgm
''' files, and written to the module by WriteConfig when ComCmd.WritePLC is set. The arrays are
''' allocated here because the file routines loop over their Length.
''' </summary>
Module Mod_PLCReadWrite
    ''' <summary>Timer1 to Timer20.</summary>
    Public PLC_Timer_Data(19) As UShort
    ''' <summary>Counter1 to Counter20.</summary>
    Public PLC_Counter_Data(19) As UShort
    ''' <summary>
    ''' 20 functions of 30 words: word 0 is the flag that lets the function's display string be
    ''' written, word 10 the place of the display string (kept in PLC_Define.Config_string).
    ''' </summary>
    Public PLC_Function_Data(599) As UShort
    ''' <summary>Number of logic rows in use in PLC_Logic_Data.</summary>
    Public PLC_Count As Integer
    ''' <summary>Logic rows of 16 bytes.</summary>
    Public PLC_Logic_Data(255, 15) As Byte
    ''' <summary>
    ''' Debug data read from &amp;HFE00, indexed by PLC_DebugData and PLC_DebugData_EX (up to 166).
    ''' </summary>
    Public PLC_Debug_Data(166) As UShort

    ''' <summary>
    ''' Module address the PLC block is written to. The files name no address for it (only the
    ''' debug data at &amp;HFE00), so the block is placed below the debug data.
    ''' </summary>
    Public Const PLC_DataAddr As UShort = &HF000US

    ''' <summary>
    ''' Writes timers, counters, functions, the row count and the logic rows (two bytes per word,
    ''' first byte low) to consecutive registers from PLC_DataAddr, one register per transaction,
    ''' and moves the progress bar from 80 to 100. A failed transaction or Cancel stops the write
    ''' with the bar below 100, so WriteConfig reports failure.
    ''' </summary>
    Public Sub WritePLCData()
        Dim words As New List(Of UShort)
        words.AddRange(PLC_Timer_Data)
        words.AddRange(PLC_Counter_Data)
        words.AddRange(PLC_Function_Data)
        words.Add(CUShort(PLC_Count))
        Dim logic() As Byte = TwoToOneArray(PLC_Logic_Data, CShort(PLC_Count))
        For k As Integer = 0 To logic.Length - 1 Step 2
            words.Add(CUShort(logic(k + 1) * 256 + logic(k)))
        Next
        For k As Integer = 0 To words.Count - 1
            If CancelFlag = 0 Then Exit Sub
            If Not ReadWriteData(ModAddr, &H6, CUShort(PLC_DataAddr + k), words(k), 0) Then Exit Sub
            FrmMain.ToolStripProgressBar1.Value = 80 + (k + 1) * 20 \ words.Count
        Next
    End Sub

    ''' <summary>
    ''' Rows 0 to rows - 1 of data, row after row: out(r * 16 + c) = data(r, c).
    ''' </summary>
    Public Function TwoToOneArray(ByVal data(,) As Byte, ByVal rows As Short) As Byte()
        Dim out(rows * 16 - 1) As Byte
        For r As Integer = 0 To rows - 1
            For c As Integer = 0 To 15
                out(r * 16 + c) = data(r, c)
            Next
        Next
        Return out
    End Function
End Module
