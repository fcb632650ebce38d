' Unit tests for core and window types, several of which reach private members through reflection.
' A registry monitor must refuse a new change filter while its watcher thread is set. VDF elements
' must stop taking changes once Ready is set. A tweak item's clone must get its own entry list,
' and a performance node must join the parent it is built with. The last test checks the native
' layout of Thumbbutton.
Imports System.Reflection
Imports System.Threading
Imports NUnit.Framework
Imports SelneTo.GameBooster.Core
Imports SelneTo.GameBooster.Core.VDF

<TestFixture>
Public Class RegistryMonitorTests

    <Test>
    Public Sub FilterIsFixedOnceMonitoringRuns()
        Dim monitor As New RegistryMonitor("HKEY_CURRENT_USER\Software")
        monitor.RegChangeNotifyFilter = RegistryChangeFilters.Keys Or RegistryChangeFilters.Values
        Assert.That(monitor.RegChangeNotifyFilter, [Is].EqualTo(RegistryChangeFilters.Keys Or RegistryChangeFilters.Values))

        ' The files hold no start method: the watcher thread is set as a start would set it.
        Dim worker As New Thread(Sub() Thread.Sleep(50))
        worker.Start()
        ' Writing the private monitorThread field stands in for a start. The worker sleeps 50 ms,
        ' so it is still running while the asserts below execute.
        GetType(RegistryMonitor).GetField("monitorThread", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(monitor, worker)
        Assert.That(monitor.IsMonitoring, [Is].True)
        ' While monitoring, the setter is expected to throw, and the next assert checks that the
        ' filter it refused was not stored.
        Assert.Throws(Of InvalidOperationException)(Sub() monitor.RegChangeNotifyFilter = RegistryChangeFilters.Security)
        Assert.That(monitor.RegChangeNotifyFilter, [Is].EqualTo(RegistryChangeFilters.Keys Or RegistryChangeFilters.Values))

        ' Dispose is expected to end monitoring. The second Dispose makes the test fail if a
        ' repeated dispose throws.
        monitor.Dispose()
        Assert.That(monitor.IsMonitoring, [Is].False)
        monitor.Dispose()
    End Sub

End Class

<TestFixture>
Public Class VdfTests

    <Test>
    Public Sub ElementsIgnoreChangesOnceReady()
        Dim element As New VdfElement With {.Name = "AppState", .Value = "1"}
        Dim children As New Dictionary(Of String, VdfElement) From {{"name", New VdfElement With {.Name = "name"}}}
        element.Children = children
        ' Once Ready is True, the three assignments below are expected to be ignored silently,
        ' since the test fails if any of them throws.
        element.Ready = True
        element.Name = "Other"
        element.Value = "2"
        element.Children = New Dictionary(Of String, VdfElement)
        ' Children of the NestedElement base type is a separate member from VdfElement.Children.
        ' The assignment above set only the derived one, so the base one must still be Nothing
        ' even after this write.
        DirectCast(element, NestedElement).Children = New Dictionary(Of String, NestedElement)
        Assert.That(element.Name, [Is].EqualTo("AppState"))
        Assert.That(element.Value, [Is].EqualTo("1"))
        Assert.That(element.Children, [Is].SameAs(children))
        Assert.That(DirectCast(element, NestedElement).Children, [Is].Null)
        Assert.That(GetType(SteamConfigFile).BaseType, [Is].EqualTo(GetType(VdfFile)))
    End Sub

End Class

<TestFixture>
Public Class PartFourTests

    <Test>
    Public Sub TweakCloneCopiesTheEntryListAndNodeJoinsItsParent()
        ' TweakItem is a private nested type, so it is reached with BindingFlags.NonPublic.
        ' Activator.CreateInstance(type, True) also allows a non-public constructor.
        Dim itemType = GetType(SelneTo.GameBooster.TweaksForm).GetNestedType("TweakItem", BindingFlags.NonPublic)
        Dim item = Activator.CreateInstance(itemType, True)
        itemType.GetProperty("Title").SetValue(item, "Visual effects")
        ' The entry list is created from whatever type the RegistryEntries field declares, so the
        ' test does not name that type.
        Dim entries = Activator.CreateInstance(itemType.GetField("RegistryEntries").FieldType)
        itemType.GetField("RegistryEntries").SetValue(item, entries)
        Dim copy = DirectCast(item, ICloneable).Clone()
        Assert.That(copy, [Is].Not.SameAs(item))
        Assert.That(itemType.GetProperty("Title").GetValue(copy), [Is].EqualTo("Visual effects"))
        ' The clone must carry the same title but a new entry list, so that editing one item's
        ' entries cannot change the other's.
        Assert.That(itemType.GetField("RegistryEntries").GetValue(copy), [Is].Not.SameAs(entries))

        Dim root As New Aga.Controls.Tree.Node()
        ' Passing root to the constructor is expected to attach the node. The test checks both
        ' sides: root.Nodes holds exactly this node, and node.Parent is root.
        Dim node As New SelneTo.GameBooster.PerfMonNodeInfo(root) With {.DataName = "CPU"}
        Assert.That(root.Nodes, [Is].EqualTo({node}))
        Assert.That(node.Parent, [Is].SameAs(root))
    End Sub

End Class

<TestFixture>
Public Class ThumbbuttonTests

    <Test>
    Public Sub FlagsFollowTheWideTipAsInTheNativeStructure()
        Dim tip = Runtime.InteropServices.Marshal.OffsetOf(GetType(Thumbbutton), "SzTip").ToInt32()
        ' THUMBBUTTON's szTip is 260 UTF-16 characters of 2 bytes each, 520 bytes in all, so
        ' dwFlags must start 520 bytes after it.
        Assert.That(Runtime.InteropServices.Marshal.OffsetOf(GetType(Thumbbutton), "flags").ToInt32(), [Is].EqualTo(tip + 520))
    End Sub

End Class
