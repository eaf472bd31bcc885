''' <summary>
''' Holds UInt32 min/max ranges that stay zero until CreaTabQuarzi fills them, so call it before
''' reading myTab or nfItem.
''' </summary>
Public Class Frequenze

    Public Structure TabQuarzo2
        Public fMin As UInt32
        Public fMax As UInt32
    End Structure

    ''' <summary>
    ''' Upper bound 16 gives 17 slots; index 16 is never filled and keeps both bounds at zero.
    ''' </summary>
    Public myTab(16) As TabQuarzo2

    ''' <summary>
    ''' Filled-entry count; looping 0 to nfItem - 1 skips the zeroed last slot.
    ''' </summary>
    Public nfItem As Integer

    ''' <summary>
    ''' Each call rewrites entries 0 to 15 in ascending, non-overlapping order, e.g. entry 0 spans
    ''' 155800000 to 156200000.
    ''' </summary>
    Public Sub CreaTabQuarzi()


        nfItem = 16

        myTab(0).fMin = 155800000
        myTab(0).fMax = 156200000

        myTab(1).fMin = 431550000
        myTab(1).fMax = 431650000

        myTab(2).fMin = 433237500
        myTab(2).fMax = 433425000

        myTab(3).fMin = 436750000
        myTab(3).fMax = 436850000

        myTab(4).fMin = 437625000
        myTab(4).fMax = 437712500

        myTab(5).fMin = 441650000
        myTab(5).fMax = 442350000

        myTab(6).fMin = 446325000
        myTab(6).fMax = 446350000

        myTab(7).fMin = 447150000
        myTab(7).fMax = 447250000

        myTab(8).fMin = 450587500
        myTab(8).fMax = 450750000

        myTab(9).fMin = 452350000
        myTab(9).fMax = 452450000

        myTab(10).fMin = 454875000
        myTab(10).fMax = 455125000

        myTab(11).fMin = 457550000
        myTab(11).fMax = 457650000

        myTab(12).fMin = 459237500
        myTab(12).fMax = 459425000

        myTab(13).fMin = 462750000
        myTab(13).fMax = 462850000

        myTab(14).fMin = 463625000
        myTab(14).fMax = 463712500

        myTab(15).fMin = 467700000
        myTab(15).fMax = 468300000


    End Sub
End Class
