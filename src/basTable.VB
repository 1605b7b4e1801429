Option Explicit On
Option Strict On

Module basTable

    Public Structure TypBookJyoukenTBL
        Public BookNo As Integer
        Public No As Integer
        Public HanteiType As Integer
    End Structure
    Public Structure TypHanteiType
        Public HanteiType As Integer
        Public HanteiMeisyou As String
    End Structure
    Public Structure TypeBaseNorikoubaiReportTBL
        Public DoshituString As String
        Public KoubaiString As String
        Public minKoubai As Double
    End Structure

    Public Const HanteiTypeTBLCount As Integer = 17
    Public Const BookJyoukenTBLCount As Integer = 43
    Public Const BaseNorikoubaiReportTBLCount As Integer = 14


    Public BookJyoukenTBL(BookJyoukenTBLCount) As TypBookJyoukenTBL
    Public HanteiTypeTBL(HanteiTypeTBLCount) As TypHanteiType
    Public BaseNorikoubaiReportTBL(BaseNorikoubaiReportTBLCount) As TypeBaseNorikoubaiReportTBL

    Public pKentouList(HanteiTypeTBLCount, BOOK_COUNT) As Boolean

    Public Sub SetDataInitTABLE()
        SetHanteiTypeTBLtoItem(0, 0, "標準のり面勾配")
        SetHanteiTypeTBLtoItem(1, 1, "崩積土の検討")
        SetHanteiTypeTBLtoItem(2, 2, "しらすの検討")
        SetHanteiTypeTBLtoItem(3, 3, "溶結凝灰岩の検討")
        SetHanteiTypeTBLtoItem(4, 4, "軽石層の検討")
        SetHanteiTypeTBLtoItem(5, 5, "火山灰質有機質土及び火山灰質粘性土の検討")
        SetHanteiTypeTBLtoItem(6, 6, "まさ土～花崗岩の検討")
        SetHanteiTypeTBLtoItem(7, 7, "蛇紋岩の検討(現地踏査)")
        SetHanteiTypeTBLtoItem(8, 8, "泥岩・凝灰岩の検討(現地踏査)")
        SetHanteiTypeTBLtoItem(9, 9, "中・古生層、火成岩の検討(弾性波速度)")
        SetHanteiTypeTBLtoItem(10, 10, "中・古生層、火成岩の検討(亀裂係数)")
        SetHanteiTypeTBLtoItem(11, 11, "しらすの検討検討(鹿児島県しらす対策研究会)")
        SetHanteiTypeTBLtoItem(12, 12, "泥岩・凝灰岩の検討(物理探査：土質試験)")
        SetHanteiTypeTBLtoItem(13, 13, "蛇紋岩の検討(物理探査：土質試験)")
        SetHanteiTypeTBLtoItem(14, 14, "花崗岩の検討")
        SetHanteiTypeTBLtoItem(15, 15, "断層破砕帯における検討")
        SetHanteiTypeTBLtoItem(16, 16, "明瞭な断層における検討")
        SetHanteiTypeTBLtoItem(17, 17, "割れ目が流れ盤となる場合の検討")
        SetBookJyoukenTBLtoItem(0, 1, 1, 1)
        SetBookJyoukenTBLtoItem(1, 1, 2, 2)
        SetBookJyoukenTBLtoItem(2, 1, 3, 3)
        SetBookJyoukenTBLtoItem(3, 1, 4, 4)
        SetBookJyoukenTBLtoItem(4, 1, 5, 5)
        SetBookJyoukenTBLtoItem(5, 1, 6, 6)
        SetBookJyoukenTBLtoItem(6, 1, 7, 7)
        SetBookJyoukenTBLtoItem(7, 1, 8, 8)
        SetBookJyoukenTBLtoItem(8, 1, 9, 9)
        SetBookJyoukenTBLtoItem(9, 1, 10, 10)
        SetBookJyoukenTBLtoItem(10, 2, 1, 1)
        SetBookJyoukenTBLtoItem(11, 2, 2, 11)
        SetBookJyoukenTBLtoItem(12, 2, 3, 2)
        SetBookJyoukenTBLtoItem(13, 2, 4, 3)
        SetBookJyoukenTBLtoItem(14, 2, 5, 4)
        SetBookJyoukenTBLtoItem(15, 2, 6, 5)
        SetBookJyoukenTBLtoItem(16, 2, 7, 6)
        SetBookJyoukenTBLtoItem(17, 2, 8, 8)
        SetBookJyoukenTBLtoItem(18, 2, 9, 12)
        SetBookJyoukenTBLtoItem(19, 2, 10, 7)
        SetBookJyoukenTBLtoItem(20, 2, 11, 13)
        SetBookJyoukenTBLtoItem(21, 2, 12, 14)
        SetBookJyoukenTBLtoItem(22, 2, 13, 9)
        SetBookJyoukenTBLtoItem(23, 2, 14, 10)
        SetBookJyoukenTBLtoItem(24, 2, 15, 15)
        SetBookJyoukenTBLtoItem(25, 2, 16, 16)
        SetBookJyoukenTBLtoItem(26, 2, 17, 17)
        SetBookJyoukenTBLtoItem(27, 3, 1, 2)
        SetBookJyoukenTBLtoItem(28, 3, 2, 3)
        SetBookJyoukenTBLtoItem(29, 3, 3, 4)
        SetBookJyoukenTBLtoItem(30, 3, 4, 5)
        SetBookJyoukenTBLtoItem(31, 3, 5, 6)
        SetBookJyoukenTBLtoItem(32, 3, 6, 1)
        SetBookJyoukenTBLtoItem(33, 3, 7, 8)
        SetBookJyoukenTBLtoItem(34, 3, 8, 12)
        SetBookJyoukenTBLtoItem(35, 3, 9, 7)
        SetBookJyoukenTBLtoItem(36, 3, 10, 13)
        SetBookJyoukenTBLtoItem(37, 3, 11, 9)
        SetBookJyoukenTBLtoItem(38, 3, 12, 10)
        SetBookJyoukenTBLtoItem(39, 3, 13, 14)
        SetBookJyoukenTBLtoItem(40, 3, 14, 17)
        SetBookJyoukenTBLtoItem(41, 3, 15, 15)
        SetBookJyoukenTBLtoItem(42, 3, 16, 16)
        SetBaseNorikoubaiReportTBLToItem(0, "硬岩相当", 0.8, "1：0.3～1：0.8")
        SetBaseNorikoubaiReportTBLToItem(1, "軟岩相当", 1.2, "1：0.5～1：1.2")
        SetBaseNorikoubaiReportTBLToItem(2, "砂(密実でない粒度分布の悪いもの)相当", 1.5, "1：1.5～")
        SetBaseNorikoubaiReportTBLToItem(3, "砂質土(密実なもの)、切土高が5m以下相当", 1.0, "1：0.8～1：1.0")
        SetBaseNorikoubaiReportTBLToItem(4, "砂質土(密実なもの)、切土高が5～10m相当", 1.2, "1：1.0～1：1.2")
        SetBaseNorikoubaiReportTBLToItem(5, "砂質土(密実でないもの)、切土高が5m以下相当", 1.2, "1：1.0～1：1.2")
        SetBaseNorikoubaiReportTBLToItem(6, "砂質土(密実でないもの)、切土高が5～10m相当", 1.5, "1：1.2～1：1.5")
        SetBaseNorikoubaiReportTBLToItem(7, "砂利または岩塊混じり砂質土(密実なもの)、10m以下相当", 1.0, "1：0.8～1：1.0")
        SetBaseNorikoubaiReportTBLToItem(8, "砂利または岩塊混じり砂質土(密実なもの)、10～15m相当", 1.2, "1：1.0～1：1.2")
        SetBaseNorikoubaiReportTBLToItem(9, "砂利または岩塊混じり砂質土(密実でないもの)、10m以下相当", 1.2, "1：1.0～1：1.2")
        SetBaseNorikoubaiReportTBLToItem(10, "砂利または岩塊混じり砂質土(密実でないもの)、10～15m相当", 1.5, "1：1.2～1：1.5")
        SetBaseNorikoubaiReportTBLToItem(11, "粘性土、切土高が10m以下相当", 1.2, "1：0.8～1：1.2")
        SetBaseNorikoubaiReportTBLToItem(12, "岩塊または玉石混じり粘性土、5m以下相当", 1.2, "1：1.0～1：1.2")
        SetBaseNorikoubaiReportTBLToItem(13, "岩塊または玉石混じり粘性土、5～10m以下相当", 1.5, "1：1.2～1：1.5")

        Dim i As Integer
        For i = 0 To BookJyoukenTBLCount - 1
            pKentouList(BookJyoukenTBL(i).HanteiType, BookJyoukenTBL(i).BookNo) = True
        Next i
    End Sub

    Private Sub SetHanteiTypeTBLtoItem(ByVal index As Integer, ByVal hanteitype As Integer, ByVal HanteiMeisyou As String)
        HanteiTypeTBL(index).HanteiType = hanteitype
        HanteiTypeTBL(index).HanteiMeisyou = HanteiMeisyou
    End Sub
    Private Sub SetBookJyoukenTBLtoItem(ByVal index As Integer, ByVal bookNo As Integer, ByVal no As Integer, ByVal hanteitype As Integer)
        BookJyoukenTBL(index).BookNo = bookNo
        BookJyoukenTBL(index).No = no
        BookJyoukenTBL(index).HanteiType = hanteitype
    End Sub
    Private Sub SetBaseNorikoubaiReportTBLToItem(ByVal index As Integer, ByVal doshitu As String, ByVal minkoubai As Double, ByVal koubai As String)
        BaseNorikoubaiReportTBL(index).DoshituString = doshitu
        BaseNorikoubaiReportTBL(index).minKoubai = minkoubai
        BaseNorikoubaiReportTBL(index).KoubaiString = koubai
    End Sub


End Module
