Imports BoringMachine

Module Program
    Sub Main()
        ' Each WriteLine prints a field's value; FieldTests checks that every public field holds
        ' its own name.
        Dim zairyohi As New ZairyohiName()
        Console.WriteLine(zairyohi.セメント)
        Console.WriteLine(zairyohi.ボーリンググラウト_注入材)
        Console.WriteLine(zairyohi.a)

        Dim untenTanka As New UntenTankaName()
        Console.WriteLine(untenTanka.クローラクレーン運転_Main)
        Console.WriteLine(untenTanka.ダンプトラック運転10t)
    End Sub
End Module
