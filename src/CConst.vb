''' <summary>
''' Constants shared by the report. HanteiType numbers the result types as basTable's HanteiTypeTBL
''' does (0 to 17), and basReportOut.selectWordReport chooses a section writer by it.
''' </summary>
Public Class CConst
    Public Enum HanteiType
        hanteiJyouken0 = 0  '標準のり面勾配
        Jyouken01 = 1       '崩積土の検討
        Jyouken02 = 2       'しらすの検討
        Jyouken03 = 3       '溶結凝灰岩の検討
        Jyouken04 = 4       '軽石層の検討
        Jyouken05 = 5       '火山灰質有機質土及び火山灰質粘性土の検討
        Jyouken06 = 6       'まさ土～花崗岩の検討
        Jyouken07 = 7       '蛇紋岩の検討(現地踏査)
        Jyouken08 = 8       '泥岩・凝灰岩の検討(現地踏査)
        Jyouken09 = 9       '中・古生層、火成岩の検討(弾性波速度)
        Jyouken10 = 10      '中・古生層、火成岩の検討(亀裂係数)
        Jyouken11 = 11      'しらすの検討(鹿児島県しらす対策研究会)
        Jyouken12 = 12      '泥岩・凝灰岩の検討(物理探査：土質試験)
        Jyouken13 = 13      '蛇紋岩の検討(物理探査：土質試験)
        Jyouken14 = 14      '花崗岩の検討
        Jyouken15 = 15      '断層破砕帯における検討
        Jyouken16 = 16      '明瞭な断層における検討
        Jyouken17 = 17      '割れ目が流れ盤となる場合の検討
    End Enum
End Class
