''' <summary>
''' The report designer's ribbon images under the program's namespace.
''' </summary>
Friend Class XRDesignRibbonControllerResources
    Inherits DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources
End Class

''' <summary>
''' The print preview's ribbon images under the program's namespace.
''' </summary>
Friend Class PrintRibbonControllerResources
    Inherits DevExpress.XtraPrinting.Preview.PrintRibbonControllerResources
End Class
