' Stand-in for Microsoft Outlook (Microsoft.Office.Interop.Outlook), which cannot run here.
' It holds only what WorkScheduleDialog.vb uses. Send, Save and Display write the whole
' appointment to standard output instead of handing it to Outlook.
Imports System.Collections.Generic

Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlItemType
        olAppointmentItem = 1
    End Enum

    Public Enum OlMeetingRecipientType
        olRequired = 1
    End Enum

    Public Enum OlMeetingStatus
        olMeeting = 1
    End Enum

    Public Enum OlBusyStatus
        olFree = 0
    End Enum

    Public Class Application
        Public Function GetNamespace(type As String) As [NameSpace]
            Return New [NameSpace]()
        End Function

        ''' <summary>
        ''' itemType is ignored here and every call returns an AppointmentItem, whereas Outlook
        ''' creates an item of the type asked for.
        ''' </summary>
        Public Function CreateItem(itemType As OlItemType) As Object
            Return New AppointmentItem()
        End Function

        Public ReadOnly Property Session As [NameSpace]
            Get
                Return New [NameSpace] With {.Application = Me}
            End Get
        End Property
    End Class

    Public Class [NameSpace]
        Public Property Application As Application

        ''' <summary>
        ''' The body is empty here: no profile is logged on and no dialog appears, unlike Outlook's
        ''' Logon.
        ''' </summary>
        Public Sub Logon(Optional profile As Object = Nothing, Optional password As Object = Nothing, Optional showDialog As Object = Nothing, Optional newSession As Object = Nothing)
        End Sub

        Public Sub Logoff()
        End Sub
    End Class

    Public Class Recipient
        Public Property Address As String
        Public Property Type As OlMeetingRecipientType
    End Class

    Public Class Recipients
        Private ReadOnly items As New List(Of Recipient)

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Friend ReadOnly Property All As List(Of Recipient)
            Get
                Return items
            End Get
        End Property

        ' Outlook counts recipients from 1.
        Public Sub Remove(index As Integer)
            items.RemoveAt(index - 1)
        End Sub

        Public Function Add(address As String) As Recipient
            Dim r As New Recipient With {.Address = address}
            items.Add(r)
            Return r
        End Function

        ' An address resolves when it has the form name@domain.
        Public Function ResolveAll() As Boolean
            ' Only the address pattern is checked here; Outlook looks up each recipient in its
            ' address books.
            Return items.TrueForAll(Function(r) r.Address Like "?*@?*")
        End Function
    End Class

    Public Class AppointmentItem
        Public ReadOnly Property Recipients As New Recipients
        Public Property ResponseRequested As Boolean
        Public Property MeetingStatus As OlMeetingStatus
        Public Property Subject As String
        Public Property Location As String
        Public Property Body As String
        Public Property Start As Date
        Public Property [End] As Date
        Public Property AllDayEvent As Boolean
        Public Property ReminderSet As Boolean
        Public Property ReminderMinutesBeforeStart As Integer
        Public Property BusyStatus As OlBusyStatus
        Public Property IsOnlineMeeting As Boolean

        Public Sub Send()
            Report("sent")
        End Sub

        Public Sub Save()
            Report("saved")
        End Sub

        Public Sub Display()
            Report("displayed")
        End Sub

        Private Sub Report(action As String)
            Dim o = Console.Out
            o.WriteLine("Outlook: appointment " & action)
            o.WriteLine("  Subject: " & Subject)
            o.WriteLine("  Location: " & Location)
            o.WriteLine("  Start: " & Start.ToString())
            o.WriteLine("  End: " & [End].ToString())
            o.WriteLine("  All day: " & AllDayEvent.ToString())
            o.WriteLine("  Busy status: " & BusyStatus.ToString())
            o.WriteLine("  Meeting status: " & MeetingStatus.ToString())
            o.WriteLine("  Reminder: " & ReminderSet.ToString() & ", " & ReminderMinutesBeforeStart & " minutes before")
            o.WriteLine("  Response requested: " & ResponseRequested.ToString())
            o.WriteLine("  Online meeting: " & IsOnlineMeeting.ToString())
            For Each r In Recipients.All
                o.WriteLine("  Recipient: " & r.Address & " (" & r.Type.ToString() & ")")
            Next
            o.WriteLine("  Body:")
            o.WriteLine(Body)
            o.Flush()
        End Sub
    End Class

End Namespace
