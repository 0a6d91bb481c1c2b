' Holds the codes stored in a part row's f_i描画位置 and f_i描画形状 columns, which choose where the part
' is placed and which outline its length defines.
Namespace Global.CraftBand
Public Class clsMasterTables

    ''' <summary>追加品の描画位置(f_i描画位置の値)</summary>
    Public Enum enum描画位置
        i_なし = 0
        i_左下 = 1
        i_中心 = 2
        i_差分 = 3
    End Enum

    ''' <summary>追加品の描画形状(f_i描画形状の値)</summary>
    Public Enum enum描画形状
        n0_横バンド = 0
        n1_横四角 = 1
        n2_正方形_辺 = 2
        n3_長方形_横 = 3
        n4_円_径 = 4
        n5_楕円_横径 = 5
        n6_上半円_径 = 6
        n7_正方形_周 = 7
        n8_長方形_周 = 8
        n9_円_周 = 9
        n10_楕円_周 = 10
        n11_上半円_周 = 11
        n12_横線 = 12
        n13_縦線 = 13
        n14_線分 = 14
        n15_点 = 15
    End Enum

End Class
End Namespace
