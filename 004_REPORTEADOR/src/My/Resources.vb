Namespace My.Resources

    ''' <summary>
    ''' The report designer's ribbon images that the program names through My.Resources.
    ''' </summary>
    Friend Class XRDesignRibbonControllerResources
        Inherits DevExpress.XtraReports.UserDesigner.XRDesignRibbonControllerResources
    End Class

    ''' <summary>
    ''' The print preview's ribbon images that the program names through My.Resources.
    ''' </summary>
    Friend Class PrintRibbonControllerResources
        Inherits DevExpress.XtraPrinting.Preview.PrintRibbonControllerResources
    End Class

End Namespace
