' Contract for a tree node exposing its parent, its children and a ComparisonValue, plus a
' settable comparer over that value type; nodes also compare against other nodes.
Imports System.Collections.Generic

Namespace Versatile

    Public Interface iSortedTreeNode(Of comparisonValueType)

        Inherits _
            System.IComparable(Of iSortedTreeNode(Of comparisonValueType))

        ReadOnly Property ChildNodes() As IList(Of iSortedTreeNode(Of comparisonValueType))

        ReadOnly Property ParentNode() As iSortedTreeNode(Of comparisonValueType)

        Property ChildNodesComparer() As IComparer(Of comparisonValueType)

        Property ComparisonValue() As comparisonValueType

    End Interface

End Namespace
