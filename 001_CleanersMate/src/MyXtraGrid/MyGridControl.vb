Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Registrator
Imports DevExpress.XtraGrid.Views.Base

Namespace MyXtraGrid
''' <summary>
''' The Quote Master grid. It registers the MyBandedGridView kind of view and makes one when no
''' view is given, so the quote lines print with their bulk discount labels.
''' </summary>
Public Class MyGridControl
    Inherits GridControl

    Protected Overrides Sub RegisterAvailableViewsCore(ByVal collection As InfoCollection)
        MyBase.RegisterAvailableViewsCore(collection)
        collection.Add(New MyXtraBandedGrid.MyBandedGridInfoRegistrator())
    End Sub

    Protected Overrides Function CreateDefaultView() As BaseView
        Return CreateView("MyBandedGridView")
    End Function
End Class
End Namespace
