''' <summary>
''' How a report field's value is spread over the report periods; the values are the ids that
''' schemas store in the field's Distribution attribute (see TypeDistribution).
''' </summary>
Public Enum DistribMetod
    ''' <summary>By the host's timescaled data of the task or assignment.</summary>
    byFO = 0
    ''' <summary>In proportion to the part of the task's duration that falls in the period.</summary>
    Linear = 1
    ''' <summary>Not spread: the field's value as it stands.</summary>
    WithLag = 2
End Enum
