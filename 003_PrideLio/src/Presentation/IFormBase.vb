' Defines a one-method contract: RefreshData takes any Object, and each implementing class decides
' how to interpret it.
Namespace Presentation
    Public Interface IFormBase
        Sub RefreshData(objet As Object)
    End Interface
End Namespace
