' Declares a two-member enumeration, _IN (0) and _OUT (1).
Namespace Smeta
Friend Enum ESmetaType As Integer
  _IN = 0
  _OUT = 1
End Enum
End Namespace
