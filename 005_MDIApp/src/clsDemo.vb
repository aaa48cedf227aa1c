Option Strict Off
Option Explicit On
''' <summary>
''' The class that frmDialog tests with: TestMethod copies MyIntegerProperty into the long it gets
''' ByRef, so the caller sees it updated.
''' </summary>
Friend Class clsDemo
	Public MyIntegerProperty As Short
	
	Public Sub TestMethod(ByRef lngMyLong As Integer, ByVal varMyVariant As Object)
		lngMyLong = MyIntegerProperty
	End Sub
End Class
