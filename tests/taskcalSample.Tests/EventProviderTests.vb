Imports System.Runtime.InteropServices

Public Class EventProviderTests

    ''' <summary>A connection point container that the provider is made with; the remove under test never asks it.</summary>
    Private Class UnusedContainer
        Implements UCOMIConnectionPointContainer

        Public Sub EnumConnectionPoints(ByRef ppEnum As UCOMIEnumConnectionPoints) Implements UCOMIConnectionPointContainer.EnumConnectionPoints
            Throw New NotSupportedException()
        End Sub

        Public Sub FindConnectionPoint(ByRef riid As Guid, ByRef ppCP As UCOMIConnectionPoint) Implements UCOMIConnectionPointContainer.FindConnectionPoint
            Throw New NotSupportedException()
        End Sub
    End Class

    <Fact>
    Public Sub RemovingAHandlerThatWasNeverAddedDoesNothing()
        ' The provider type is looked up by its name through reflection, in the assembly that
        ' holds __TaskCal_Event, and built with Activator.
        Dim providerType = GetType(TaskCalCC.__TaskCal_Event).Assembly.GetType("TaskCalCC.__TaskCal_EventProvider")
        ' Both methods of the container throw, so the test would fail if the removal touched the
        ' container at all.
        Dim provider = Activator.CreateInstance(providerType, New UnusedContainer())
        Dim handler As TaskCalCC.__TaskCal_AfterCalMoveEventHandler = Sub(bfPage, bfYear, bfMonth, afPage, afYear, afMonth)
                                                                      End Sub
        ' No assertion follows: removing a handler that was never added passes as long as it
        ' returns without an exception.
        providerType.GetEvent("AfterCalMove").RemoveEventHandler(provider, handler)
    End Sub

End Class
