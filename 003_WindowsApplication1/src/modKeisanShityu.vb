''' <summary>支柱への荷重計算のサブルーチンから呼ばれる計算を行うクラス</summary>
Module modKeisanShityu

    ''' <summary>支柱への荷重計算</summary>
    Function modKeisanShityuSI() As Integer
    End Function

End Module
