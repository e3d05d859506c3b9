Imports com.sap.bi.et.common.BExObjects

''' <summary>
''' Uses the library as a caller does: a root folder, a text file in it, an object-type code, a
''' parameter set and a 25-character id. Run it with /root FOLDER to choose the root.
''' </summary>
Module Program

    Sub Main()
        BExFileServices.CurrentRootFN = BExEnvironment.Commandline.ArgValue("/root", IO.Path.Combine(IO.Path.GetTempPath, "bexexample"))
        Console.WriteLine("Root: " & BExFileServices.CurrentRootFN)

        BExFileServices.StringToFile("example\hello.txt", "Hello from the example")
        Console.WriteLine("File: " & BExFileServices.FileToString("example\hello.txt"))

        Dim lCode As String = BExObjectConversions.ObjType2ObjTypeString(BExObjectType.QueryView)
        Console.WriteLine("Codes: QueryView -> " & lCode & " -> " & BExObjectConversions.ObjTypeString2ObjectType(lCode).ToString)

        Dim lParameter As New BExParameter
        lParameter.Add("VARIABLE", "0CALMONTH")
        lParameter.Add("VARIABLE", 1, "0CALYEAR")
        Console.WriteLine("Parameters:")
        Console.WriteLine(lParameter.ToString)

        Console.WriteLine("Id: " & BExGUID.GetGuid25())
    End Sub

End Module
