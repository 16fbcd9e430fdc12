' Shared fields give code anywhere in the assembly access to the add-in's module objects without
' passing references.
Imports ConstructionProject.TurboMaster
Imports ConstructionProject.Ultra

Friend Class Modules

	Friend Shared VisualColumns As TP_VisualColumns
	Friend Shared ModuleSmeta As TP_Smeta
	Friend Shared ResourceBudget As TP_ResourceBudget
	Friend Shared TurboMaster As TurboMaster
	Friend Shared Ultra As UltraRibbon
	Friend Shared _trm As TP_TurboRiskManager

End Class
