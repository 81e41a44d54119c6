' Builds the ActionType lookup table by assigning codes 0 through 6 to fixed, contiguous index
' ranges. Indices outside those ranges keep the array's default value.
Partial Module Initial_Value

    Public Sub HGM_Action_Init()
        Dim item As Integer


        ' ReDim without Preserve discards any earlier table, so each call rebuilds it from
        ' scratch. The bound 8575 gives 8576 slots, and the highest index written, &H217F (8575),
        ' is exactly the last slot.
        ReDim ActionType(8575)


        For item = &H20 To &H9F
            ActionType(item) = &H0
        Next
        For item = &HA0 To &H10F
            ActionType(item) = &H1
        Next

        For item = &H110 To &H18F
            ActionType(item) = &H2
        Next

        For item = &H190 To &H1FF
            ActionType(item) = &H3
        Next
        For item = &H200 To &H23F
            ActionType(item) = &H4
        Next


        ' Indices &H240 to &H30F are skipped, so they stay at the default value.
        For item = &H310 To &H38F
            ActionType(item) = &H5
        Next


        For item = &H390 To &H3FF
            ActionType(item) = &H6
        Next

        For item = &H1960 To &H198F
            ActionType(item) = &H0
        Next

        For item = &H1990 To &H19BF
            ActionType(item) = &H1
        Next

        For item = &H19C0 To &H19EF
            ActionType(item) = &H2
        Next

        For item = &H19F0 To &H1A1F
            ActionType(item) = &H3
        Next

        For item = &H1A20 To &H1A4F
            ActionType(item) = &H5
        Next


        For item = &H1A50 To &H1A7F
            ActionType(item) = &H6
        Next


        For item = &H2120 To &H217F
            ActionType(item) = &H2
        Next

    End Sub


End Module
