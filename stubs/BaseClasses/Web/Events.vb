' Stands in for the original BaseClasses framework, which no package registry serves: the
' record components and the event model that joins search boxes and filters to the tables they
' narrow.

''' <summary>A control that shows a record (a record control) or records (a table control) of a table.</summary>
Public Interface IRecordComponent
    ''' <summary>The class name of the table, as the markup gives it (TableName).</summary>
    ReadOnly Property TableName As String
End Interface

''' <summary>A record component that can hand on its record.</summary>
Public Interface IRecordSource
    Function GetRecordData(ByVal readWrite As Boolean) As IRecord
End Interface

''' <summary>A control whose value narrows the records of the tables it is registered with.</summary>
Public Interface IEventProducer
    ''' <summary>The filter its value gives on the table, or Nothing where it has no value.</summary>
    Function GetFilter(ByVal table As Data.BaseTable) As Data.SqlFilter
End Interface

''' <summary>A control that takes the filters of the producers registered with it.</summary>
Public Interface IEventConsumer
    Sub AddProducer(ByVal producer As IEventProducer)
End Interface

''' <summary>An event a control raises by name, such as a button's command.</summary>
Public Class ApplicationEventArgs
    Inherits EventArgs

    Public Property CustomEventName As String
    Public Property EventSource As Object

    Public Sub New(ByVal customEventName As String, ByVal eventSource As Object)
        Me.CustomEventName = customEventName
        Me.EventSource = eventSource
    End Sub

    ''' <summary>Makes the consumer take the producer's filter.</summary>
    Public Shared Sub RegisterEventConsumer(ByVal consumer As IEventConsumer, ByVal producer As IEventProducer, ByVal unused As Boolean)
        consumer.AddProducer(producer)
    End Sub
End Class
