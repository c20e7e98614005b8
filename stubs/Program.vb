' Starts one of the stand-ins:
'   Stubs.exe sunucu PORT           the licence server stand-in (LisansSunucusu.vb)
'   Stubs.exe cagri NUMARA [PORT]   the caller-ID device stand-in (ArayanNumara.vb), port 5000 by default
Module Program
    Function Main(args As String()) As Integer
        If args.Length >= 2 AndAlso args(0) = "sunucu" Then
            LisansSunucusu.Dinle(Integer.Parse(args(1)))
            Return 0
        End If
        If args.Length >= 2 AndAlso args(0) = "cagri" Then
            ArayanNumara.Gonder(args(1), If(args.Length > 2, Integer.Parse(args(2)), 5000))
            Return 0
        End If
        Console.Error.WriteLine("kullanım: Stubs.exe sunucu PORT | Stubs.exe cagri NUMARA [PORT]")
        Return 2
    End Function
End Module
