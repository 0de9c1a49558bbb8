Namespace ElleFen

    Friend NotInheritable Class TemplateSitePartitionSettings

        Friend Shared Function SplitMenu() As System.Drawing.Printing.PrinterSettings.StringCollection
            Return System.Drawing.Printing.PrinterSettings.InstalledPrinters
        End Function

    End Class

End Namespace
