Module Program

    ' Start: board ID and channel come from the command line, in that order, each 0 when left out.
    Public Sub Main(ByVal args() As String)
        Dim id As Short
        Dim ch As Short
        Dim ret As Short

        If args.Length > 0 Then id = Val(args(0))
        If args.Length > 1 Then ch = Val(args(1))

        ret = TUSBKPMC.TUSBK02PMC_Device_Open(id)
        If ret <> 0 Then
            TUSBKPMC.TUSBK02PMC_ErrorDisp(ret)
            Exit Sub
        End If

        Dim frm As New Form2
        frm.DevId = id
        frm.TabNum = ch
        System.Windows.Forms.Application.Run(frm)

        TUSBKPMC.TUSBK02PMC_Device_Close(id)
    End Sub

End Module
