' Stand-in for Telerik's WinControls (an outside UI control library): the chart view that a designer
' declares and never uses.
Namespace Telerik.WinControls.UI
    Public Class RadChartView
        Inherits Control
    End Class
End Namespace

Namespace Telerik.WinControls
    Public Class RadControl
        Inherits Control
    End Class
End Namespace
