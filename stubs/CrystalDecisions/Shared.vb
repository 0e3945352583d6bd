' Stand-in for the Crystal Reports runtime (CrystalDecisions.Shared): parameter values and the export types.
' Crystal Reports is a renderer and is not rebuilt here: these only carry what the program hands a report.
Imports System.Collections.ObjectModel

Namespace CrystalDecisions.Shared

    ''' <summary>
    ''' یک فیلد پارامتر گزارش، آن گونه که کلاس های گزارش ساخته شده آن را برمی گردانند.
    ''' </summary>
    Public Interface IParameterField
    End Interface

    Public MustInherit Class ParameterValue
    End Class

    ''' <summary>
    ''' یک مقدار تک پارامتر. ApplyCurrentValues مقدار آن لحظه را برمی دارد، پس همین شیء را
    ''' می شود برای پارامتر بعدی دوباره مقدار داد.
    ''' </summary>
    Public Class ParameterDiscreteValue
        Inherits ParameterValue

        Public Property Value() As Object
    End Class

    Public Class ParameterValues
        Inherits Collection(Of ParameterValue)
    End Class

    ''' <summary>
    ''' تنها به عنوان نوع در ToolboxBitmap کلاس های گزارش به کار رفته است.
    ''' </summary>
    Public Class ExportOptions
    End Class

    ''' <summary>
    ''' قالب خروجی ReportDocument.ExportToDisk. این جانشین تنها متن می نویسد.
    ''' </summary>
    Public Enum ExportFormatType
        Text = 9
    End Enum

    ''' <summary>
    ''' درخواستی که کلید کش گزارش از آن ساخته می شود (Cached...GetCustomizedCacheKey).
    ''' </summary>
    Public Class RequestContext
    End Class

End Namespace
