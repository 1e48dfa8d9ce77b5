Partial Public Class JobCard
    ''' <summary>
    ''' Field (attribute) numbers of the job card record. Category is the vehicle category that
    ''' the job screen's "Vehicle Category" lookup edits (Jobcard attribute 233).
    ''' </summary>
    Public Enum fld
        Category = 233
    End Enum
End Class
