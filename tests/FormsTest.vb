<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from new default instances, as a new run of the program would.
''' </summary>
Public MustInherit Class FormsTest
    Protected Sub New()
        App.Forms.frmMain = Nothing
        App.Forms.frmCalculate = Nothing
        App.Forms.frmSettings = Nothing
        App.Forms.frmDescription = Nothing
        App.Forms.frmAmountError = Nothing
        App.Forms.frmAmountError2 = Nothing
        App.Forms.frmWIP = Nothing
    End Sub
End Class
