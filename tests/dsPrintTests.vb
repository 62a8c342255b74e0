Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' The typed print dataset (J7).
''' </summary>
Public Class dsPrintTests

    <Fact>
    Public Sub TypedRowsGoInComeBackAndRaiseTheirEvents()
        Dim Ds As New dsPrint
        Dim Seen As New List(Of String)
        AddHandler Ds.rkd.rkdRowChanging, Sub(s, e) Seen.Add("rkd " & e.Action.ToString & " " & e.Row.编码)
        AddHandler Ds.ckd.ckdRowChanged, Sub(s, e) Seen.Add("ckd " & e.Action.ToString & " " & e.Row.名称)
        AddHandler Ds.tjd.tjdRowDeleting, Sub(s, e) Seen.Add("tjd " & e.Action.ToString)
        AddHandler Ds.tjd.tjdRowDeleted, Sub(s, e) Seen.Add("tjd " & e.Action.ToString)

        Dim R As dsPrint.rkdRow = Ds.rkd.NewRow
        R.编码 = "A1" : R.数量 = 2.5 : R.有效期 = #1/31/2027# : R.进销差价 = 1.25D
        Ds.rkd.AddrkdRow(R)
        Dim C As dsPrint.ckdRow = Ds.ckd.NewRow
        C.名称 = "牙膏" : C.售价金额 = 9.9D : C.备注 = "赠品"
        Ds.ckd.AddckdRow(C)
        Dim T As dsPrint.tjdRow = Ds.tjd.NewRow
        T.厂商 = "潍坊" : T.零售损溢 = -3D
        Ds.tjd.AddtjdRow(T)
        T.Delete()

        Assert.Equal({"rkd Add A1", "ckd Add 牙膏", "tjd Delete", "tjd Delete"}, Seen)
        Assert.Equal(New Object() {"A1", 2.5, #1/31/2027#, 1.25D}, {Ds.rkd(0).编码, Ds.rkd(0).数量, Ds.rkd(0).有效期, Ds.rkd(0).进销差价})
        Assert.Equal("赠品", Ds.ckd.Cast(Of dsPrint.ckdRow).Single.备注)
        Assert.Equal({GetType(Double), GetType(Decimal)}, {Ds.tjd.数量Column.DataType, Ds.tjd.零售损溢Column.DataType})
    End Sub

    <Fact>
    Public Sub SerializedDataSetComesBackTyped()
        Dim Ds As New dsPrint
        Dim C As dsPrint.ckdRow = Ds.ckd.NewRow
        C.名称 = "牙膏" : C.数量 = 3
        Ds.ckd.AddckdRow(C)
        Dim Stream As New IO.MemoryStream
        Dim Formatter As New BinaryFormatter
        Formatter.Serialize(Stream, Ds)
        Stream.Position = 0
        Dim Copy As dsPrint = Formatter.Deserialize(Stream)
        Assert.Equal(3.0, Copy.ckd(0).数量)
        Assert.Equal("牙膏", Copy.ckd(0).名称)
    End Sub

End Class
