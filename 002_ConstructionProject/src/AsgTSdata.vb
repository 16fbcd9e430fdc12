''' <summary>
''' Holds timescaled values for one TSDtype: each mpxj DateRange maps TSvalue kinds to nullable
''' numbers.
''' </summary>
Public Structure AsgTSdata
  Public TStype As MJ.TSDtype
  Public AsgTSD As Dictionary(Of net.sf.mpxj.DateRange, Dictionary(Of AsgTSdata.TSvalue, Double?))

  Public Enum TSvalue As Integer
    Current = 1
    Cumulative = 2
    PeakUnits = 3
  End Enum
End Structure
