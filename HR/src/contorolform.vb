''' <summary>
''' The alert counters strip on the main window (g_mainform.Panel1). PupUpAttention writes
''' ListEmploCount and PupUpCarsAttention listCarCout; each adds both into Att_Count.
''' </summary>
Public Class contorolform
End Class
