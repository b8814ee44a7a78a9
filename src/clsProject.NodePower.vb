' Prepares node data for the project's power simulation. Simu_NodeLink_Update_OutgoingIncoming
' merges the link numbers of outgoing and incoming power-line cross-references that share a name
' and terminal count, using SimuTool_NodeLink_Replace to renumber every node on the absorbed link.
' Simu_NodePower_PreReset numbers power groups on supplies, energy meters, grounds and
' transformers. Simu_NodePower_Reset copies each node's source group, type and value into its
' simulation fields. Simu_NodePower_Set_ByPowerSources hands every linked node of a supply or
' ground to SimuTool_NodePower_Update. All of these read and write fields on the same clsDrawNode
' objects, so each step sees the changes earlier steps made.
Option Strict Off
Option Explicit On
Imports OpenTK
Imports OpenTK.Graphics.OpenGL
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports System.IO.MemoryMappedFiles
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Partial Public Class clsProject

    ' Každý z počátečních uzlů je připojen...
    '--------------------------------------------------------------------
    '--------------------------------------------------------------------

    Private Sub Simu_NodeLink_Update_OutgoingIncoming()


        ' Only outgoing symbols with at least one linked node are visited.
        ' Mounting2D_CrossRefOut5T has no branch of its own below, so it falls into the Else and
        ' pairs with five-terminal incoming symbols.
        For Each obj As clsObject In Me.Objects.Where(Function(o) (o.Type = Enum_ObjType.Wiring_PowerLineOutgoing1T OrElse
                                                                   o.Type = Enum_ObjType.Wiring_PowerLineOutgoing2T OrElse
                                                                   o.Type = Enum_ObjType.Wiring_PowerLineOutgoing3T OrElse
                                                                   o.Type = Enum_ObjType.Wiring_PowerLineOutgoing4T OrElse
                                                                   o.Type = Enum_ObjType.Wiring_PowerLineOutgoing5T OrElse
                                                                   o.Type = Enum_ObjType.Mounting_PowerLineOutgoing1T OrElse
                                                                   o.Type = Enum_ObjType.Mounting_PowerLineOutgoing2T OrElse
                                                                   o.Type = Enum_ObjType.Mounting_PowerLineOutgoing3T OrElse
                                                                   o.Type = Enum_ObjType.Mounting_PowerLineOutgoing4T OrElse
                                                                   o.Type = Enum_ObjType.Mounting_PowerLineOutgoing5T OrElse
                                                                   o.Type = Enum_ObjType.Mounting2D_CrossRefOut5T) _
                                                                   AndAlso o.DrawNode.Any(Function(n) n.Link <> 0))

            Dim obj_targets As IEnumerable(Of clsObject)

            ' Wiring and Mounting variants are accepted on both sides, so a wiring outgoing symbol
            ' can join a mounting incoming symbol of the same name.
            If obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing1T OrElse
               obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing1T Then

                ' obj_targets is a deferred query, so it is evaluated again for every node_from.
                ' The targets are the incoming cross-references of the same terminal count and
                ' name.
                obj_targets = Objects.Where(Function(o) (o.Type = Enum_ObjType.Wiring_PowerLineIncoming1T OrElse o.Type = Enum_ObjType.Mounting_PowerLineIncoming1T) AndAlso o.DrawID.Name = obj.DrawID.Name)


            ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing2T OrElse
                   obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing2T Then


                obj_targets = Objects.Where(Function(o) (o.Type = Enum_ObjType.Wiring_PowerLineIncoming2T OrElse o.Type = Enum_ObjType.Mounting_PowerLineIncoming2T) AndAlso o.DrawID.Name = obj.DrawID.Name)


            ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing3T OrElse
                    obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing3T Then


                obj_targets = Objects.Where(Function(o) (o.Type = Enum_ObjType.Wiring_PowerLineIncoming3T OrElse o.Type = Enum_ObjType.Mounting_PowerLineIncoming3T) AndAlso o.DrawID.Name = obj.DrawID.Name)


            ElseIf obj.Type = Enum_ObjType.Wiring_PowerLineOutgoing4T OrElse
                   obj.Type = Enum_ObjType.Mounting_PowerLineOutgoing4T Then


                obj_targets = Objects.Where(Function(o) (o.Type = Enum_ObjType.Wiring_PowerLineIncoming4T OrElse o.Type = Enum_ObjType.Mounting_PowerLineIncoming4T) AndAlso o.DrawID.Name = obj.DrawID.Name)


            Else

                ' Besides the 5T outgoing types, this branch also serves Mounting2D_CrossRefOut5T,
                ' and its targets include Mounting2D_CrossRefInc5T.
                obj_targets = Objects.Where(Function(o) (o.Type = Enum_ObjType.Wiring_PowerLineIncoming5T OrElse o.Type = Enum_ObjType.Mounting_PowerLineIncoming5T OrElse o.Type = Enum_ObjType.Mounting2D_CrossRefInc5T) AndAlso o.DrawID.Name = obj.DrawID.Name)


            End If

            For Each node_from In obj.DrawNode.Where(Function(n) n.Link <> 0)

                For Each obj_to In obj_targets

                    For Each node_to In obj_to.DrawNode.Where(Function(n) n.Link <> 0)

                        ' Nodes pair by terminal ID, not by their position in the list, so
                        ' outgoing terminal 2 joins only incoming terminal 2. Nodes with Link 0
                        ' never take part on either side.
                        If node_to.ID = node_from.ID Then
                            ' The incoming link number is absorbed into the outgoing one
                            ' everywhere. Example: node_from.Link 3 and node_to.Link 7 make every
                            ' node with link 7 become 3. When both are already equal, nothing
                            ' changes. The new value is nonzero, so node_to still passes the
                            ' filter being enumerated.
                            SimuTool_NodeLink_Replace(
                                value_from:=node_to.Link,
                                value_to:=node_from.Link)
                        End If

                    Next node_to

                Next obj_to

            Next node_from


        Next obj

    End Sub
    ''' <summary>
    ''' Renumbers link value_from to value_to on every node of every object, merging the two nets
    ''' into one. Nodes on other links are left untouched, and equal arguments leave all nodes as
    ''' they were.
    ''' </summary>
    Private Sub SimuTool_NodeLink_Replace(ByVal value_from As Integer,
                                          ByVal value_to As Integer)

        For Each obj As clsObject In Objects

            For Each node_from In obj.DrawNode.Where(Function(n) n.Link = value_from)
                node_from.Link = value_to

            Next node_from

        Next obj

    End Sub

    ' Při každé simulaci vkládám počáteční energetické uzly do množin s vlastním zdrojem napájení...
    '--------------------------------------------------------------------
    '--------------------------------------------------------------------
    Private Sub Simu_NodePower_PreReset()

        'It resets the default power group for all nodes
        Me.Objects.ForEach(
                    Sub(o As clsObject)
                        o.DrawNode.ForEach(
                                Sub(n As clsDrawNode)
                                    n.PowerSourceGroup = 0
                                End Sub)
                    End Sub)


        ' Branches are tested in order and the first match wins. The supply category checks come
        ' before the meter and transformer type checks, and ground is tested only after the
        ' meters.
        For Each obj In Me.Objects

            ' The M-phase and T-phase branches do the same work. SearchFromSimuSource accepts both
            ' categories, so a single-phase and a three-phase supply with the same name share one
            ' group.
            If Me.SimuTool_ObjSimuCategory(obj) = Enum_ObjSimuCategory.SupplySystemMFase Then

                ' A supply whose nodes all received a group from an earlier same-named supply is
                ' skipped, so each name gets one group. Example: supplies A, A, B visited in that
                ' order from power_group 0 give group 1 to both A objects, then group 2 to B.
                If obj.DrawNode.Any(Function(n) n.PowerSourceGroup = 0) Then

                    ' power_group is not reset in this method, so numbering continues from its
                    ' current value.
                    power_group += 1

                    ' Every node of every matching object is assigned the group, including nodes
                    ' whose Link is 0.
                    For Each o In Me.Objects.Where(Function(x) SearchFromSimuSource(obj, x))

                        'It assigns power group to each node in object
                        o.DrawNode.ForEach(
                            Sub(n As clsDrawNode)
                                n.PowerSourceGroup = power_group
                            End Sub)

                    Next

                End If

            ElseIf Me.SimuTool_ObjSimuCategory(obj) = Enum_ObjSimuCategory.SupplySystemTFase Then

                If obj.DrawNode.Any(Function(n) n.PowerSourceGroup = 0) Then

                    power_group += 1

                    For Each o In Me.Objects.Where(Function(x) SearchFromSimuSource(obj, x))

                        'It assigns power group to each node in object
                        o.DrawNode.ForEach(
                            Sub(n As clsDrawNode)
                                n.PowerSourceGroup = power_group
                            End Sub)

                    Next

                End If

                'proud mounting diagram
            ElseIf obj.Type = Enum_ObjType.Mounting_EnergyMetLN OrElse obj.Type = Enum_ObjType.Mounting2D_EnergyMetLN Then

                power_group += 1
                ' First throws InvalidOperationException if the meter has no node with that ID. LN
                ' meter symbols therefore must carry nodes 3 and 4.
                obj.DrawNode.First(Function(n) n.ID = 3).PowerSourceGroup = power_group
                obj.DrawNode.First(Function(n) n.ID = 4).PowerSourceGroup = power_group

                'proud mounting diagram
            ElseIf obj.Type = Enum_ObjType.Mounting_EnergyMetLLLN OrElse obj.Type = Enum_ObjType.Mounting2D_EnergyMetLLLN Then

                power_group += 1
                ' Unlike supplies, each meter gets its own new group even when names repeat. Nodes
                ' 5 to 8 share it and must exist, or First throws.
                obj.DrawNode.First(Function(n) n.ID = 5).PowerSourceGroup = power_group
                obj.DrawNode.First(Function(n) n.ID = 6).PowerSourceGroup = power_group
                obj.DrawNode.First(Function(n) n.ID = 7).PowerSourceGroup = power_group
                obj.DrawNode.First(Function(n) n.ID = 8).PowerSourceGroup = power_group

            ElseIf Me.SimuTool_ObjSimuCategory(obj) = Enum_ObjSimuCategory.GroundSystem Then

                'proud wiring diagram - one power group for 2 nodes
                power_group += 1
                ' These nodes are taken by list index rather than by ID, so a ground object needs
                ' at least two nodes or the indexer throws.
                obj.DrawNode(0).PowerSourceGroup = power_group
                obj.DrawNode(1).PowerSourceGroup = power_group

            ElseIf obj.Type = Enum_ObjType.Wiring_EConvTrafoMono OrElse
                    obj.Type = Enum_ObjType.Mounting_DINDevTrafoMono4M _
                    OrElse obj.Type = Enum_ObjType.Mounting2D_DINDevTrafoMonoACAC4M Then

                ' Nodes 3 and 4 get a new group for each transformer, while its other nodes keep
                ' group 0 from the reset above.
                power_group += 1
                obj.DrawNode.First(Function(n) n.ID = 3).PowerSourceGroup = power_group
                obj.DrawNode.First(Function(n) n.ID = 4).PowerSourceGroup = power_group

            End If

        Next

    End Sub

    ''' <summary>
    ''' True when obj is a supply system named like source, source itself included. A supply drawn
    ''' as several symbols under one name (for example separate L, N and PE) so gets one group.
    ''' </summary>
    Private Function SearchFromSimuSource(source As clsObject, obj As clsObject) As Boolean
        Return (SimuTool_ObjSimuCategory(obj) = Enum_ObjSimuCategory.SupplySystemMFase OrElse
                SimuTool_ObjSimuCategory(obj) = Enum_ObjSimuCategory.SupplySystemTFase) AndAlso
               obj.DrawID.Name = source.DrawID.Name
    End Function

    ''' <summary>
    ''' Restores every node's simulation group, type and value from its source fields, discarding
    ''' whatever an earlier simulation run left there. The group copied is whatever PreReset last
    ''' assigned.
    ''' </summary>
    Private Sub Simu_NodePower_Reset()


        'It sets the simu values from the original values
        Me.Objects.ForEach(
                    Sub(o As clsObject)
                        o.DrawNode.ForEach(
                                Sub(n As clsDrawNode)

                                    n.PowerSimuGroup = n.PowerSourceGroup
                                    n.PowerSimuType = n.PowerSourceType
                                    n.PowerSimuValue = n.PowerSourceValue
                                End Sub)
                    End Sub)

    End Sub
    ''' <summary>
    ''' Starts from every supply and ground object that has a linked node. Objects without links are
    ''' dropped by the outer filter, and unlinked nodes of included objects are dropped by the inner
    ''' Where.
    ''' </summary>
    Private Sub Simu_NodePower_Set_ByPowerSources()

        ' Pokud vidím proud, najdu šachtu, která navazuje,
        ' která nemá zdroj a ke které jsou připojeny vodiče
        ' od této šachty...
        '--------------------------------------------------------------------
        '--------------------------------------------------------------------
        For Each obj_source In
                    Me.Objects.Where(Function(o) (SimuTool_ObjSimuCategory(o) = Enum_ObjSimuCategory.SupplySystemMFase _
                                                        OrElse SimuTool_ObjSimuCategory(o) = Enum_ObjSimuCategory.SupplySystemTFase _
                                                        OrElse SimuTool_ObjSimuCategory(o) = Enum_ObjSimuCategory.GroundSystem) _
                                                        AndAlso o.DrawNode.Any(Function(n) n.Link <> 0))


            For Each node In obj_source.DrawNode.Where(Function(n) n.Link <> 0)

                ' Passes the node's link number, the source object and the node's ID. Once link
                ' numbers have been merged across cross-references, one number covers nodes on
                ' both sides of a cross-reference.
                Me.SimuTool_NodePower_Update(node.Link, obj_source, node.ID)

            Next


        Next

    End Sub

End Class
