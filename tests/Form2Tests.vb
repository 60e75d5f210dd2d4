Imports Xunit

' Drives the real Form2 on the stand-in board (stubs/), opened and closed as the start does.
Public Class Form2Tests
    Implements IDisposable

    ''' <summary>
    ''' Every test uses board 0, and xUnit builds a new instance for each test, so the constructor
    ''' and Dispose open and close the board around each test, as Main does around the form.
    ''' </summary>
    Private Const Id As Short = 0

    Public Sub New()
        Assert.Equal(0S, TUSBKPMC.TUSBK02PMC_Device_Open(Id))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TUSBKPMC.TUSBK02PMC_Device_Close(Id)
    End Sub

    ''' <summary>
    ''' Writes the channel's starting limit word first, then sets DevId and TabNum before Show, in
    ''' the same order Main uses before Application.Run.
    ''' </summary>
    Private Function ShowForm(ByVal ch As Short, ByVal word As Short) As Form2
        Assert.Equal(0S, TUSBKPMC.TUSBK02PMC_Set_Limitmode(Id, ch, word))
        Dim frm As New Form2
        frm.DevId = Id
        frm.TabNum = ch
        frm.Show()
        Return frm
    End Function

    Private Function LimitWord(ByVal ch As Short) As Short
        Dim word As Short
        Assert.Equal(0S, TUSBKPMC.TUSBK02PMC_Get_LimitStatus(Id, ch, word))
        Return word
    End Function

    <Fact>
    Public Sub OkWritesThePackedWordAndCloses()
        ' Starts from 2 + 8 = 10 and checks four boxes, so Button1 must leave 1 + 8 + 64 + 256 =
        ' 329 on channel 0 and dispose the form.
        Dim frm As Form2 = ShowForm(0, 2 + 8)
        frm.CwNC1.Checked = True
        frm.CcwNO1.Checked = True
        frm.CcwEstop1.Checked = True
        frm.HpEna1.Checked = True
        frm.Button1.PerformClick()
        Assert.Equal(CShort(1 + 8 + 64 + 256), LimitWord(0))
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheWordOnTheBoard()
        ' Button2 must close the form without writing, so 123 stays even though a box was changed.
        Dim frm As Form2 = ShowForm(0, 123)
        frm.CwNO1.Checked = True
        frm.Button2.PerformClick()
        Assert.Equal(123S, LimitWord(0))
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub LoadShowsTheChannelItWasOpenedFor()
        ' Channel 0 holds 123 and channel 1 holds 1 + 4 = 5, so the checked boxes must come from
        ' channel 1.
        Assert.Equal(0S, TUSBKPMC.TUSBK02PMC_Set_Limitmode(Id, 0, 123))
        Dim frm As Form2 = ShowForm(1, 1 + 4)
        Assert.True(frm.CwNC1.Checked)
        Assert.True(frm.CcwNO1.Checked)
        Assert.True(frm.ExChgE1.Checked)
        Assert.True(frm.CwDis1.Checked)
        frm.Close()
    End Sub

End Class
