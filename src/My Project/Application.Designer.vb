Namespace My
    
    Partial Friend Class MyApplication
        
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Sales_and_Inventory_System.frmLoginDetails
        End Sub
    End Class
End Namespace
