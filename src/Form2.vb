''' <summary>
''' Shows and edits the limit-switch settings of one axis as a ten-bit word. On load, the dialog
''' reads that word from the device and checks one control of each option pair per bit. Button1
''' rebuilds the word from the checked controls and writes it back before closing. Button2 closes
''' without writing. DevId and TabNum must be set before the form is shown, because Load already
''' uses them.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' TabNum and DevId are passed unchanged to both the read and the write call, so they pick the
    ''' axis and device being edited.
    ''' </summary>
    Public TabNum As Short
    Public DevId As Short

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim limitset As Short

        ' Each setting adds its bit only when the first option of its pair is unchecked. The bits
        ' are 1 CW contact, 2 CCW contact, 4 CW/CCW swap, 8 CW input, 16 CCW input, 32 CW stop, 64
        ' CCW stop, 128 H.P contact, 256 H.P input and 512 H.P stop. For example, CW and H.P set
        ' to NC with everything else on the first option gives 1 + 128 = 129, and the largest
        ' value is 1023.
        limitset = 0

        If CwNO1.Checked = False Then
            limitset += 1
        End If
        If CcwNO1.Checked = False Then
            limitset += 2
        End If
        If ExChgD1.Checked = False Then
            limitset += 4
        End If
        If CwDis1.Checked = False Then
            limitset += 8
        End If
        If CcwDis1.Checked = False Then
            limitset += 16
        End If
        If CwSstop1.Checked = False Then
            limitset += 32
        End If
        If CcwSstop1.Checked = False Then
            limitset += 64
        End If
        If HpNO1.Checked = False Then
            limitset += 128
        End If
        If HpDis1.Checked = False Then
            limitset += 256
        End If
        If HpSstop1.Checked = False Then
            limitset += 512
        End If

        ' The whole word is written in one call, so every setting is sent, including ones left
        ' unchanged.
        TUSBKPMC.TUSBK02PMC_Set_Limitmode(DevId, TabNum, limitset)

        Me.Close()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim wStatus As Short

        ' A clear bit in wStatus checks the first control of its pair and a set bit checks the
        ' second, which mirrors how Button1 encodes it.
        TUSBKPMC.TUSBK02PMC_Get_LimitStatus(DevId, TabNum, wStatus)

        '////////////////////////////////////////////////////////////
        '//  H.P LS ストップモード
        If (wStatus And 512) = 0 Then
            HpSstop1.Checked = True
        Else
            HpEstop1.Checked = True
        End If

        '////////////////////////////////////////////////////////////
        '//  H.P LS 入力
        If (wStatus And 256) = 0 Then
            HpDis1.Checked = True
        Else
            HpEna1.Checked = True
        End If

        '////////////////////////////////////////////////////////////
        '//  H.P LS 接点タイプ
        If (wStatus And 128) = 0 Then
            HpNO1.Checked = True
        Else
            HpNC1.Checked = True
        End If

        '////////////////////////////////////////////////////////////
        '//  CCW LS ストップモード
        If (wStatus And 64) = 0 Then
            CcwSstop1.Checked = True
        Else
            CcwEstop1.Checked = True
        End If

        '////////////////////////////////////////////////////////////
        '//  CW LS ストップモード
        If (wStatus And 32) = 0 Then
            CwSstop1.Checked = True
        Else
            CwEstop1.Checked = True
        End If

        '////////////////////////////////////////////////////////////
        '//  CCW LS 入力
        If (wStatus And 16) = 0 Then
            CcwDis1.Checked = True
        Else
            CcwEna1.Checked = True
        End If

        '////////////////////////////////////////////////////////////
        '//  CW LS 入力
        If (wStatus And 8) = 0 Then
            CwDis1.Checked = True
        Else
            CwEna1.Checked = True
        End If

        '////////////////////////////////////////////////////////////
        '//  CW<->CCW 入力切替
        If (wStatus And 4) = 0 Then
            ExChgD1.Checked = True
        Else
            ExChgE1.Checked = True
        End If

        '////////////////////////////////////////////////////////////
        '//  CCW LS 接点タイプ
        If (wStatus And 2) = 0 Then
            CcwNO1.Checked = True
        Else
            CcwNC1.Checked = True
        End If

        '////////////////////////////////////////////////////////////
        '//  CW LS 接点タイプ
        If (wStatus And 1) = 0 Then
            CwNO1.Checked = True
        Else
            CwNC1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Closes without calling TUSBK02PMC_Set_Limitmode, so any changes on the form are discarded.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
