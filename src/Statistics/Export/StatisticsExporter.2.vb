Namespace Statistics.Export
Partial Friend Module StatisticsExporter

  ''' <summary>
  ''' WriteLayoutRows, WriteLayoutColumns and WriteLayoutSummary have identical parameter lists. The
  ''' four bounds are ByVal, so changes made to them inside never reach the caller. The designer and
  ''' layouts are ByRef, so the caller's array reference itself can be replaced.
  ''' </summary>
  Public Sub WriteLayoutRows(ByRef designer As Translation2.DesignerForm, ByRef layouts() As StatisticsExporter.TableLayout,
      ByVal firstRow As Integer, ByVal lastRow As Integer, ByVal firstColumn As Integer, ByVal lastColumn As Integer)
  End Sub

  Public Sub WriteLayoutColumns(ByRef designer As Translation2.DesignerForm, ByRef layouts() As StatisticsExporter.TableLayout,
      ByVal firstRow As Integer, ByVal lastRow As Integer, ByVal firstColumn As Integer, ByVal lastColumn As Integer)
  End Sub

  Public Sub WriteLayoutSummary(ByRef designer As Translation2.DesignerForm, ByRef layouts() As StatisticsExporter.TableLayout,
      ByVal firstRow As Integer, ByVal lastRow As Integer, ByVal firstColumn As Integer, ByVal lastColumn As Integer)
  End Sub

  ''' <summary>
  ''' Every argument is ByRef. A write reaches the caller only when a variable or field is passed; a
  ''' literal or expression is copied into a temporary first, and that temporary is discarded.
  ''' </summary>
  Public Sub UpdateProgress(ByRef progressBar As ProgressBar, ByRef toolTip As ToolTip, ByRef statusLabel As Label, ByRef detailLabel As Label,
      ByRef layout As StatisticsExporter.TableLayout, ByRef position As Integer, ByRef percent As Double, ByRef caption As String, ByRef text As String,
      ByRef detail As String)
  End Sub

  ''' <summary>
  ''' Takes the same progress, tooltip and label controls as UpdateProgress, plus a third label, but
  ''' no percent or text arguments.
  ''' </summary>
  Public Sub UpdateProgressLabels(ByRef progressBar As ProgressBar, ByRef toolTip As ToolTip, ByRef statusLabel As Label, ByRef detailLabel As Label,
      ByRef countLabel As Label, ByRef layout As StatisticsExporter.TableLayout, ByRef position As Integer)
  End Sub

  Public Sub WriteLayoutTitle(ByRef layout As StatisticsExporter.TableLayout, ByRef title As String, ByRef subtitle As String)
  End Sub

  Public Sub WriteLayoutFooter(ByRef layout As StatisticsExporter.TableLayout, ByRef footer As String, ByRef note As String)
  End Sub

  Public Function EscapeValue(ByVal value As String) As String
    Return Nothing

  End Function

  ''' <summary>
  ''' first and last are ByVal. The lines array is ByRef, so a ReDim of it inside would give the
  ''' caller the new array.
  ''' </summary>
  Public Sub WriteLayoutSheet(ByVal first As Integer, ByVal last As Integer, ByRef designer As Translation2.DesignerForm,
      ByRef lines() As String)
  End Sub
End Module
End Namespace
