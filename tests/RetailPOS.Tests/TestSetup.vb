<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program's default form instances (its My.Forms), through which the screens reach each other.
Friend Module DefaultForms
    Friend ReadOnly Property Forms As RetailPOS.My.MyProject.MyForms
        Get
            Return RetailPOS.My.MyProject.Forms
        End Get
    End Property
End Module
