' Declares the entry points of the native TUSBKPMC.DLL for use from managed code, plus a helper
' that turns their status codes into messages. Each declaration has an empty body, so calls go
' straight to the DLL using the C calling convention. Short, Byte and Integer marshal as 16-bit,
' unsigned 8-bit and 32-bit values, and ByRef parameters pass a pointer that the DLL writes
' through. Every Function returns a Short status that can be given to TUSBK02PMC_ErrorDisp.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

Module TUSBKPMC

    ''' <summary>
    ''' Each later call names the same device by this Id, and message 7 in TUSBK02PMC_ErrorDisp
    ''' reports a device that has not been opened.
    ''' </summary>
    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Device_Open", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Device_Open(ByVal Id As Short) As Short
    End Function

    ''' <summary>
    ''' Declared as a Sub, so closing returns no status code to check.
    ''' </summary>
    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Device_Close", CallingConvention:=CallingConvention.Cdecl)>
    Public Sub TUSBK02PMC_Device_Close(ByVal Id As Short)
    End Sub

    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Set_Exec", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Set_Exec(ByVal Id As Short, ByVal ch As Byte, ByVal strtSpeed As Short, ByVal cnstSpeed As Short, ByVal accRate As Short, ByVal freqRange As Short) As Short
    End Function

    ''' <summary>
    ''' Takes the same four values that TUSBK02PMC_Set_Exec sends, here passed ByRef, so the
    ''' caller's variables receive the channel's current settings.
    ''' </summary>
    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Get_PmcStatus", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Get_PmcStatus(ByVal Id As Short, ByVal ch As Byte, ByRef strtSpeed As Short, ByRef cnstSpeed As Short, ByRef accRate As Short, ByRef freqRange As Short) As Short
    End Function

    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Sel_Pout", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Sel_Pout(ByVal Id As Short, ByVal ch As Byte, ByVal sel As Byte) As Short
    End Function

    ''' <summary>
    ''' dat is a 32-bit Integer here, unlike the Short dat of TUSBK02PMC_Set_Limitmode.
    ''' </summary>
    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Set_Slowdown", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Set_Slowdown(ByVal Id As Short, ByVal ch As Byte, ByVal sel As Byte, ByVal dat As Integer) As Short
    End Function

    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Set_Limitmode", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Set_Limitmode(ByVal Id As Short, ByVal ch As Byte, ByVal dat As Short) As Short
    End Function

    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Get_LimitStatus", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Get_LimitStatus(ByVal Id As Short, ByVal ch As Byte, ByRef status As Short) As Short
    End Function

    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Get_Status", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Get_Status(ByVal Id As Short, ByVal ch As Byte, ByRef status As Short) As Short
    End Function

    ''' <summary>
    ''' IndexData travels as a 32-bit Integer alongside the byte-sized direction and mode selectors.
    ''' </summary>
    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Start_Control", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Start_Control(ByVal Id As Short, ByVal ch As Byte, ByVal dir As Byte, ByVal mode As Byte, ByVal IndexData As Integer) As Short
    End Function

    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Stop_Control", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Stop_Control(ByVal Id As Short, ByVal ch As Byte, ByVal mode As Byte) As Short
    End Function

    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Set_Sync", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Set_Sync(ByVal Id As Short, ByVal ch As Byte, ByVal onoff As Byte) As Short
    End Function

    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Hold_Off", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Hold_Off(ByVal Id As Short, ByVal ch As Byte, ByVal onoff As Byte) As Short
    End Function

    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Set_AddrCounter", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Set_AddrCounter(ByVal Id As Short, ByVal ch As Byte, ByVal dat As Integer) As Short
    End Function

    ''' <summary>
    ''' count is passed ByRef and must be a 32-bit variable, because the DLL writes its result
    ''' through that pointer.
    ''' </summary>
    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Get_AddrCounter", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Get_AddrCounter(ByVal Id As Short, ByVal ch As Byte, ByRef count As Integer) As Short
    End Function

    ''' <summary>
    ''' Unlike the other calls after open, this one takes no channel argument.
    ''' </summary>
    <DllImport("TUSBKPMC.DLL", EntryPoint:="TUSBK02PMC_Set_Unit", CallingConvention:=CallingConvention.Cdecl)>
    Public Function TUSBK02PMC_Set_Unit(ByVal Id As Short, ByVal onoff As Byte) As Short
    End Function

    ' Error code discription
    Public Sub TUSBK02PMC_ErrorDisp(ErrCode As Short)

        Dim ErrMsg As String

        ' Code 0 also gets a message, so calling this on success shows a completion notice instead
        ' of nothing. Code 3 has no case of its own.
        Select Case ErrCode
            Case 0
                ErrMsg = "正常に終了しました"
            Case 1
                ErrMsg = "ID番号が正しくありません"
            Case 2
                ErrMsg = "ドライバが初期化されていません"
            Case 4
                ErrMsg = "接続されている台数が多すぎます"
            Case 5
                ErrMsg = "オープンできませんでした"
            Case 6
                ErrMsg = "デバイスが見つかりませんでした"
            Case 7
                ErrMsg = "指定のデバイスはオープンされていません"
            Case 8
                ErrMsg = "パラメータエラー"
            Case 9
                ErrMsg = "USB通信エラー"
            ' Any value without a case of its own, including 3 and negative codes, falls through
            ' to the unknown-error text.
            Case Else
                ErrMsg = "不明なエラーです"
        End Select

        ' MsgBox shows a modal dialog, so the calling thread waits until the user dismisses it.
        MsgBox(ErrMsg)

    End Sub

End Module
