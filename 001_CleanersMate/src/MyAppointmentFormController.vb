' Extends the DevExpress scheduler's appointment form controller so that the client and invoice
' IDs held in an appointment's custom fields are edited on the working copy, counted as changes
' and written back to the source appointment. The public properties address the edited copy, and
' the private Source properties address the original appointment.
Imports Microsoft.VisualBasic
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.UI
Public Class MyAppointmentFormController
    Inherits AppointmentFormController
    ''' <summary>
    ''' Reads and writes the AppClientID custom field of the edited copy, and the getter passes the
    ''' raw value through CheckDBNull with IntType.
    ''' </summary>
    Public Property cusClientID() As String
        Get
            Return CheckDBNull(EditedAppointmentCopy.CustomFields("AppClientID"), enumObjectType.IntType)
        End Get
        Set(ByVal value As String)
            EditedAppointmentCopy.CustomFields("AppClientID") = value
        End Set
    End Property
    Private Property SourcecusClientID() As String
        Get
            Return CheckDBNull(SourceAppointment.CustomFields("AppClientID"), enumObjectType.IntType)
        End Get
        Set(ByVal value As String)
            SourceAppointment.CustomFields("AppClientID") = value
        End Set
    End Property
    Public Property cusInvoiceID() As String
        Get
            Return CheckDBNull(EditedAppointmentCopy.CustomFields("AppInvoiceID"), enumObjectType.IntType)
        End Get
        Set(ByVal value As String)
            EditedAppointmentCopy.CustomFields("AppInvoiceID") = value
        End Set
    End Property
    Private Property SourcecusInvoiceID() As String
        Get
            Return CheckDBNull(SourceAppointment.CustomFields("AppInvoiceID"), enumObjectType.IntType)
        End Get
        Set(ByVal value As String)
            SourceAppointment.CustomFields("AppInvoiceID") = value
        End Set
    End Property
    Public Sub New(ByVal control As SchedulerControl, ByVal apt As Appointment)
        MyBase.New(control, apt)
    End Sub

    ''' <summary>
    ''' Reports a change if the base controller finds one, or if either ID differs between source
    ''' and copy when compared as strings.
    ''' </summary>
    Public Overrides Function IsAppointmentChanged() As Boolean
        If (MyBase.IsAppointmentChanged()) Then
            Return True
        End If

        If (SourcecusClientID = cusClientID) AndAlso (SourcecusInvoiceID = cusInvoiceID) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Copies both IDs from the edited copy onto the source appointment when the form's edits are
    ''' applied.
    ''' </summary>
    Protected Overrides Sub ApplyCustomFieldsValues()
        SourcecusClientID = cusClientID
        SourcecusInvoiceID = cusInvoiceID
    End Sub

End Class
