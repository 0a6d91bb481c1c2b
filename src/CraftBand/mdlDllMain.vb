' Holds the selected band's basics, set by the calling program.
Namespace Global.CraftBand
Public Module mdlDllMain

    ''' <summary>選択されたバンドの種類の基本値。呼び出し側のプログラムが設定する</summary>
    Public g_clsSelectBasics As clsSelectBasics

End Module
End Namespace
