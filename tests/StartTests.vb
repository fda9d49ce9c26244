''' <summary>Start-up and the activation check behind which everything else runs.</summary>
Public Class StartTests
    Public Sub New()
        Fresh()
    End Sub

    <Fact>
    Public Sub StartUpgradesTheDatabaseAndAsksForActivation()
        ' Start runs the splash until the activation form opens, showing Variabalss.SText2.
        OnUi(Sub()
                 Start()
                 Assert.Equal(Karshenasi.Variabalss.SText2, OpenForm(Of Karshenasi.frmFaalsazi)().txtSText2.Text)
             End Sub)
        Dim view = Query("SELECT * FROM viewForm")
        ' The upgrade adds these columns, points BackAddressA4 at Tasavir and creates Tovzihatt.
        For Each column In {"UpdateCode", "BackRpt", "t11Top", "t12FontN", "NameRpt", "TelRpt", "OrientionRpt"}
            Assert.True(view.Columns.Contains(column), column)
        Next
        Assert.EndsWith("Tasavir", Query("SELECT BackAddressA4 FROM ImgAsli").Rows(0)(0).ToString())
        Assert.Equal(1, Query("SELECT * FROM sqlite_master WHERE name = 'Tovzihatt'").Rows.Count)
        Assert.Equal("", view.Rows(0)("CodeF").ToString())
    End Sub

    <Fact>
    Public Sub ActivationRefusesAWrongCode()
        ' A wrong code gives exactly one box and leaves CodeF empty.
        Dim texts = Boxes(Sub()
                              Forms.frmFaalsazi.Show()
                              Forms.frmFaalsazi.txtCodeF.Text = "123"
                              Forms.frmFaalsazi.Button1.PerformClick()
                          End Sub)
        Assert.Single(texts)
        Assert.Equal("", Query("SELECT CodeF FROM viewForm").Rows(0)(0).ToString())
    End Sub
End Class
