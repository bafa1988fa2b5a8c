''' <summary>
''' Adds two rows to the kitapbil table of a new DataSet1 and writes the set as XML to the path
''' given in the first argument. It then reads that file into a second DataSet1 and prints each
''' row's typed fields.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim books As New DataSet1
        books.kitapbil.AddkitapbilRow("1", "Çalıkuşu", "Reşat Nuri Güntekin", "İnkılap", "Roman", "3", "10", New Date(2020, 1, 2))
        books.kitapbil.AddkitapbilRow("2", "Kuyucaklı Yusuf", "Sabahattin Ali", "YKY", "Roman", "5", "7", New Date(2021, 3, 4))
        books.WriteXml(args(0))

        Dim read As New DataSet1
        read.ReadXml(args(0))
        For Each book As DataSet1.kitapbilRow In read.kitapbil
            Console.WriteLine("{0}: {1} / {2} / {3}, stok {4}, geliş {5:d}", book.Kitap_No, book.Kitap_Adı, book.Yazar_Adı, book.Yayın_Evi, book.Stok_Sayısı, book.Geliş_Tarihi)
        Next
    End Sub
End Module
