Imports System.Drawing
Imports Xunit

Public Class ResourcesTests

    <Fact>
    Public Sub EachImageLoadsWithItsType()
        ' Each resource property should return its object as the expected type: the five images as
        ' Bitmap and LABELS as Icon. A resource stored as another type fails here.
        Assert.IsType(Of Bitmap)(Global.WinCT_Counting.My.Resources.code39_ABC_123)
        Assert.IsType(Of Bitmap)(Global.WinCT_Counting.My.Resources.DataMatrix_Sample_URL)
        Assert.IsType(Of Bitmap)(Global.WinCT_Counting.My.Resources.Object_Point)
        Assert.IsType(Of Bitmap)(Global.WinCT_Counting.My.Resources.QR_Code1528161674)
        Assert.IsType(Of Bitmap)(Global.WinCT_Counting.My.Resources.グリッド)
        Assert.IsType(Of Icon)(Global.WinCT_Counting.My.Resources.LABELS)
    End Sub
End Class
