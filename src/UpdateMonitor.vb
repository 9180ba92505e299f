' Keeps a multicast list of status listeners that callers join and leave through two methods. Each
' of these methods holds the instance's lock, so concurrent add and remove calls cannot lose a
' handler.
Imports Microsoft.Win32
Imports System.Runtime.CompilerServices

Public NotInheritable Class UpdateMonitor

#Region "   MEMBERS"

    Private bgScanner As System.ComponentModel.BackgroundWorker

    Private prog As Boolean
    Private virusCount, total As Integer

    Private hkView As RegistryKey

    Private firstSetting As String = StringResolver.DecodeString(289754735)
    Private secondSetting As String = StringResolver.DecodeString(289754636)
    Private thirdSetting As String = StringResolver.DecodeString(289754626)

    Private statusHandlers As StatusChangedHandler

#End Region

#Region "Public Instance Methods"

    <MethodImpl(MethodImplOptions.Synchronized)> _
    Public Sub AddStatusListener(ByVal handler As StatusChangedHandler)
        ' Combining with an empty list returns the handler alone, and adding the same handler
        ' twice makes it run twice.
        statusHandlers = CType([Delegate].Combine(statusHandlers, handler), StatusChangedHandler)
    End Sub

    <MethodImpl(MethodImplOptions.Synchronized)> _
    Public Sub RemoveStatusListener(ByVal handler As StatusChangedHandler)
        ' Remove drops the last matching entry. Once every entry is gone the field is Nothing, so
        ' any code that invokes it must check for that.
        statusHandlers = CType([Delegate].Remove(statusHandlers, handler), StatusChangedHandler)
    End Sub

#End Region

#Region "Public Delegates"

    Public Delegate Sub StatusChangedHandler(ByVal status As String)

#End Region

End Class
