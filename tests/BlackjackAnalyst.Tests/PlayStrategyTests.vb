Imports Blackjack_Analyst
Imports Xunit

Public Class PlayStrategyTests

    Private Sub Hand(ByVal lo As Integer, ByVal hi As Integer, ByVal dealer As Integer)
        HXLOCOUNT = lo
        HXHICOUNT = hi
        HXHARDCOUNT = lo
        VHXCARD6 = 0
        VDCARDA = dealer
    End Sub

    ' After a hit: a hard 16 against a 10 hits (surrender only on two cards by the default
    ' rules), a soft 18 against a 9 hits, a doubled 16 stands; with "6 cards under 21 stand" a
    ' sixth card making a soft 21 stands on 21; a split hand doubles only on two cards.
    <Fact>
    Public Sub DecisionsAfterHitDoubledAndSplit()
        ProgramStart.Run()

        Hand(16, 16, 10)
        PLAYERdrawDECIDEafterHIT()
        Assert.Equal("HIT", DECISION)
        H1HARDCOUNT = 16
        VDCARDA = 10
        HITorSTANDorSURhard121314151617NoPairs()
        Assert.Equal("R", STRATEGY)

        Hand(8, 18, 9)
        PLAYERdrawDECIDEafterHIT()
        Assert.Equal("HIT", DECISION)
        Hand(8, 18, 2)
        PLAYERdrawDECIDEafterHIT()
        Assert.Equal("STAND", DECISION)

        Hand(16, 16, 10)
        STRATEGY = "S"
        SURRENDERdoubleDECIDEdealtHAND()
        Assert.Equal("STAND", DECISION)

        Dim sixCard = SixCard20
        Try
            SixCard20 = "Yes"
            Hand(11, 21, 10)
            VHXCARD6 = 2
            PLAYERdrawDECIDEafterHIT()
            Assert.Equal(21, HXSTANDCOUNT)
            Hand(11, 21, 10)
            VHXCARD6 = 2
            SPLIThandPLAYERdrawDECIDEafterHIT()
            Assert.Equal(21, HXSTANDCOUNT)
        Finally
            SixCard20 = sixCard
        End Try

        Hand(11, 11, 6)
        SPLIThandPLAYERdrawDECIDEafterHIT()
        Assert.Equal("HIT", DECISION)
        TWOcardTABLEstrategy(560, 5, 6)
        Assert.Equal("D", STRATEGY)
        TWOcardTABLEstrategy(0, 1, 7)
        Assert.Equal("D", STRATEGY)             'A,7 against a 6
        VDCARDA = 2
        TWOcardTABLEstrategy(0, 1, 7)
        Assert.Equal("S", STRATEGY)
        VDCARDA = 5
        TWOcardTABLEstrategy(0, 8, 8)
        Assert.Equal("P", STRATEGY)
    End Sub

End Class
