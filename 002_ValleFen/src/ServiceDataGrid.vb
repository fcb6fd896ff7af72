''' <summary>
''' Grid of the Services tab (FormServer's ServiceDataGrid1). The designer lays out its look; the
''' rows come from the code that fills the tab.
''' </summary>
Public Class ServiceDataGrid
    Inherits DataGridView
End Class
