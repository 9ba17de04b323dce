Namespace Valrador
    ' The report classes the print jobs bind (their .rpt layouts are not part of this program).

    Public Class CryFeeCollection001
        Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
        
        Public Overrides Property ResourceName() As String
            Get
                Return "CryFeeCollection001.rpt"
            End Get
            Set
                'Do nothing
            End Set
        End Property
    End Class
    
    Public Class CryFeeCollection002
        Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
        
        Public Overrides Property ResourceName() As String
            Get
                Return "CryFeeCollection002.rpt"
            End Get
            Set
                'Do nothing
            End Set
        End Property
    End Class
    
    Public Class CryFeeCollection003
        Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
        
        Public Overrides Property ResourceName() As String
            Get
                Return "CryFeeCollection003.rpt"
            End Get
            Set
                'Do nothing
            End Set
        End Property
    End Class
    
    Public Class CryFeeNotice001
        Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
        
        Public Overrides Property ResourceName() As String
            Get
                Return "CryFeeNotice001.rpt"
            End Get
            Set
                'Do nothing
            End Set
        End Property
    End Class
    
    Public Class CryFeeNotice002
        Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
        
        Public Overrides Property ResourceName() As String
            Get
                Return "CryFeeNotice002.rpt"
            End Get
            Set
                'Do nothing
            End Set
        End Property
    End Class
    
    Public Class CryFeeNotice003
        Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
        
        Public Overrides Property ResourceName() As String
            Get
                Return "CryFeeNotice003.rpt"
            End Get
            Set
                'Do nothing
            End Set
        End Property
    End Class
    
    Public Class CryDaySheet001
        Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
        
        Public Overrides Property ResourceName() As String
            Get
                Return "CryDaySheet001.rpt"
            End Get
            Set
                'Do nothing
            End Set
        End Property
    End Class
End Namespace
