Namespace SampleDataSetTableAdapters

    ''' <summary>The table adapter of the OACI table that BC003's designer declares; no member of it is used.</summary>
    Public Class OACITableAdapter
        Inherits System.ComponentModel.Component
    End Class

    ''' <summary>The table adapter of the Vols table that BC003's designer declares; no member of it is used.</summary>
    Public Class VolsTableAdapter
        Inherits System.ComponentModel.Component
    End Class

End Namespace
