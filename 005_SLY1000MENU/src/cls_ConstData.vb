''' <summary>
''' 共通定数（cls_控除の基底クラス）
''' </summary>
Public Class cls_ConstData
    ''' <summary>
    ''' M_91_計算率適用日付 / M_92_計算率 の 種別
    ''' </summary>
    Public Enum EN_計算率種別
        健康保険率 = 0
        所得税率 = 1
        厚生年金 = 2
        雇用保険率 = 3
    End Enum
End Class
