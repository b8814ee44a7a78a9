' Validates the project's objects before a simulation starts, and runs and stops the simulation
' loop. Each check builds LINQ queries over Me.Objects by type, matches objects by DrawID.Name,
' and only reports through SimuLog_AddMessage at the level the caller passes, so whether a finding
' blocks a run is decided by that level and the caller. SimuLoop repeats while Running is true: it
' advances every object's timers by the real milliseconds elapsed, runs a fixed sequence of link,
' power and state updates, raises SimuUpdated, then sleeps to keep each frame near scanTimeMs.
' SimuStop clears Running, which ends the loop at its next test of the flag, and returns every
' object to State0 with its timers stopped.
Option Explicit On

Imports System.Drawing.Printing

Partial Public Class clsProject

#Region " Simu_Start - Checks"
    ''' <summary>
    ''' Reports names shared by two or more objects of the listed coil, relay, transformer and meter
    ''' types, whatever their type. Wiring and mounting objects are counted together, so a
    ''' Wiring_CoilStandard "K1" and a Mounting_EnergyMetLN "K1" give a count of 2 and are both
    ''' reported. A message is logged once for each object holding the name, so a name used three
    ''' times logs three identical messages.
    ''' </summary>
    Private Sub SimuStart_Check_ObjUniqueNameType(ByVal level As Enum_SimuLog_Level)
        ' The query is deferred, so the loop and each Count inside it enumerate Me.Objects again.
        ' The work grows with the square of the group size.
        Dim oGroup = From o As clsObject In Me.Objects
                     Where (o.Type = Enum_ObjType.Wiring_CoilStandard _
                         OrElse o.Type = Enum_ObjType.Wiring_CoilLatchedMechanical _
                         OrElse o.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic1 _
                         OrElse o.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic2 _
                         OrElse o.Type = Enum_ObjType.Wiring_CoilOnDelay _
                         OrElse o.Type = Enum_ObjType.Wiring_CoilOffDelay _
                         OrElse o.Type = Enum_ObjType.Wiring_CoilOnOffDelay _
                         OrElse o.Type = Enum_ObjType.Wiring_CoilIntermittent _
                         OrElse o.Type = Enum_ObjType.Wiring_ProtectionThermalRelay3P _
                         OrElse o.Type = Enum_ObjType.Wiring_EConvTrafoMono _
                         OrElse o.Type = Enum_ObjType.Mounting_EnergyMetLN _
                         OrElse o.Type = Enum_ObjType.Mounting_EnergyMetLLLN _
                         OrElse o.Type = Enum_ObjType.Mounting_DINDevTrafoMono4M _
                         OrElse o.Type = Enum_ObjType.Mounting2D_EnergyMetLN _
                         OrElse o.Type = Enum_ObjType.Mounting2D_EnergyMetLLLN _
                         OrElse o.Type = Enum_ObjType.Mounting2D_DINDevTrafoMonoACAC4M)
        For Each o_check In oGroup
            ' The object counts itself, so a result above 1 means at least one other object in the
            ' group has the same name.
            Dim count As Integer = oGroup.Count(Function(x) x.DrawID.Name = o_check.DrawID.Name)
            If count > 1 Then
                SimuLog_AddMessage(level, "'" & o_check.DrawID.Name & "' name is defined more than once for the same object.")
            End If
        Next
    End Sub
    ''' <summary>
    ''' A contact carries the name of its coil as its own DrawID name, the way the running
    ''' simulation pairs them in SimuTool_State_Update_Aux_ByObj. Apart from plain contacts, whose
    ''' counts are split by coil family, only the name is compared, not the type of the coil.
    ''' </summary>
    Private Sub SimuStart_Check_AuxWithoutCoil(ByVal level As Enum_SimuLog_Level)
        ' This holds every contact type that must find a coil. Power contacts are checked here as
        ' well as the auxiliary contacts.
        Dim oAuxGroup = From o As clsObject In Me.Objects
                        Where (o.Type = Enum_ObjType.Wiring_AuxContactNO _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNC _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactChangeover _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNOOnDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNCOnDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNOOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNCOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactChangeoverOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNOOnOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNCOnOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNOThermal _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNCThermal _
                            OrElse o.Type = Enum_ObjType.Wiring_PowerContact2P _
                            OrElse o.Type = Enum_ObjType.Wiring_PowerContact3P _
                            OrElse o.Type = Enum_ObjType.Wiring_PowerContact4P)
        ' The thermal relay is included so thermal contacts can find it by name. The intermittent
        ' coil is included so plain contacts can match it.
        Dim oCoilGroup = From o As clsObject In Me.Objects
                         Where (o.Type = Enum_ObjType.Wiring_CoilStandard _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilLatchedMechanical _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic1 _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic2 _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilOnDelay _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilOffDelay _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilOnOffDelay _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilIntermittent _
                             OrElse o.Type = Enum_ObjType.Wiring_ProtectionThermalRelay3P)
        ' Each contact is judged on its own. Two contacts with the same missing coil name each log
        ' their own message.
        For Each o_aux In oAuxGroup
            Select Case o_aux.Type
                Case Enum_ObjType.Wiring_AuxContactNO, Enum_ObjType.Wiring_AuxContactNC, Enum_ObjType.Wiring_AuxContactChangeover
                    ' Plain contacts may be driven by a plain (standard, latched, intermittent),
                    ' on-delay, off-delay or on-off-delay coil of their name, so the coils of each
                    ' family are counted apart.
                    Dim countCoil As Integer = oCoilGroup.Count(Function(x) x.DrawID.Name = o_aux.DrawID.Name AndAlso
                                                                    (x.Type = Enum_ObjType.Wiring_CoilStandard OrElse
                                                                     x.Type = Enum_ObjType.Wiring_CoilLatchedMechanical OrElse
                                                                     x.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic1 OrElse
                                                                     x.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic2 OrElse
                                                                     x.Type = Enum_ObjType.Wiring_CoilIntermittent))
                    Dim countOnDelayCoil As Integer = oCoilGroup.Count(Function(x) x.DrawID.Name = o_aux.DrawID.Name AndAlso x.Type = Enum_ObjType.Wiring_CoilOnDelay)
                    Dim countOffDelayCoil As Integer = oCoilGroup.Count(Function(x) x.DrawID.Name = o_aux.DrawID.Name AndAlso x.Type = Enum_ObjType.Wiring_CoilOffDelay)
                    Dim countOnOffDelayCoil As Integer = oCoilGroup.Count(Function(x) x.DrawID.Name = o_aux.DrawID.Name AndAlso x.Type = Enum_ObjType.Wiring_CoilOnOffDelay)
                    ' A sum of zero means no coil of these families has the contact's name.
                    If (countCoil + countOnDelayCoil + countOffDelayCoil + countOnOffDelayCoil) = 0 Then
                        SimuLog_AddMessage(level, "Auxiliary contact '" & o_aux.DrawID.Name & "' has no controlling coil.")
                    Else
                        ' This counts families, not matches. For example, {1,1,0,0} gives 2
                        ' and logs a message, while {2,0,0,0} gives 1 and logs nothing. A name
                        ' repeated within one family is left to the unique-name check.
                        Dim aryCount = {countCoil, countOnDelayCoil, countOffDelayCoil, countOnOffDelayCoil}
                        If aryCount.Count(Function(c) c > 0) >= 2 Then
                            SimuLog_AddMessage(level, "Auxiliary contact '" & o_aux.DrawID.Name & "' has more than one controlling coil.")
                        End If
                    End If

                Case Enum_ObjType.Wiring_AuxContactNOOnDelay, Enum_ObjType.Wiring_AuxContactNCOnDelay, Enum_ObjType.Wiring_AuxContactChangeoverOnDelay
                    ' For example, an on-delay contact "K2" whose only namesake is a
                    ' Wiring_CoilStandard "K2" gives 1 here and is not reported.
                    Dim countOnDelayCoil As Integer = oCoilGroup.Count(Function(x) x.DrawID.Name = o_aux.DrawID.Name)
                    If countOnDelayCoil = 0 Then
                        SimuLog_AddMessage(level, "On-delay auxiliary contact '" & o_aux.DrawID.Name & "' has no controlling coil.")
                    End If

                Case Enum_ObjType.Wiring_AuxContactNOOffDelay, Enum_ObjType.Wiring_AuxContactNCOffDelay, Enum_ObjType.Wiring_AuxContactChangeoverOffDelay
                    Dim countOffDelayCoil As Integer = oCoilGroup.Count(Function(x) x.DrawID.Name = o_aux.DrawID.Name)
                    If countOffDelayCoil = 0 Then
                        SimuLog_AddMessage(level, "Off-delay auxiliary contact '" & o_aux.DrawID.Name & "' has no controlling coil.")
                    End If

                Case Enum_ObjType.Wiring_AuxContactNOOnOffDelay, Enum_ObjType.Wiring_AuxContactNCOnOffDelay, Enum_ObjType.Wiring_AuxContactChangeoverOnOffDelay
                    Dim countOnOffDelayCoil As Integer = oCoilGroup.Count(Function(x) x.DrawID.Name = o_aux.DrawID.Name)
                    If countOnOffDelayCoil = 0 Then
                        SimuLog_AddMessage(level, "On–Off-delay auxiliary contact '" & o_aux.DrawID.Name & "' has no controlling coil.")
                    End If

                Case Enum_ObjType.Wiring_AuxContactNOThermal, Enum_ObjType.Wiring_AuxContactNCThermal
                    ' Any object in the coil group with the contact's name satisfies the check.
                    Dim countOverloadRelay As Integer = oCoilGroup.Count(Function(x) x.DrawID.Name = o_aux.DrawID.Name)
                    ' With no namesake in the coil group, the count is 0 and a message is logged.
                    If countOverloadRelay = 0 Then
                        SimuLog_AddMessage(level, "Thermal overload auxiliary contact '" & o_aux.DrawID.Name & "' has no associated thermal overload relay.")
                    End If

                Case Enum_ObjType.Wiring_PowerContact2P, Enum_ObjType.Wiring_PowerContact3P, Enum_ObjType.Wiring_PowerContact4P
                    ' Power contacts carry their coil's name like the auxiliary contacts.
                    Dim countCoil As Integer = oCoilGroup.Count(Function(x) x.DrawID.Name = o_aux.DrawID.Name)
                    ' A power contact named after any coil, delay coil or thermal relay gives a
                    ' count of at least 1 and passes.
                    If countCoil = 0 Then
                        SimuLog_AddMessage(level, "Power contact '" & o_aux.DrawID.Name & "' has no controlling coil.")
                    End If
            End Select
        Next
    End Sub
    ''' <summary>
    ''' This is the reverse of the contact check. Each coil needs at least one contact of its own
    ''' family carrying its name. Wiring_CoilIntermittent has no case below, so it is never
    ''' reported.
    ''' </summary>
    Private Sub SimuStart_Check_CoilWithoutAux(ByVal level As Enum_SimuLog_Level)
        ' This is the same contact set as in the contact check, so both checks look at the same
        ' contacts.
        Dim oAuxGroup = From o As clsObject In Me.Objects
                        Where (o.Type = Enum_ObjType.Wiring_AuxContactNO _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNC _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactChangeover _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNOOnDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNCOnDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNOOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNCOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactChangeoverOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNOOnOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNCOnOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnOffDelay _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNOThermal _
                            OrElse o.Type = Enum_ObjType.Wiring_AuxContactNCThermal _
                            OrElse o.Type = Enum_ObjType.Wiring_PowerContact2P _
                            OrElse o.Type = Enum_ObjType.Wiring_PowerContact3P _
                            OrElse o.Type = Enum_ObjType.Wiring_PowerContact4P)
        Dim oCoilGroup = From o As clsObject In Me.Objects
                         Where (o.Type = Enum_ObjType.Wiring_CoilStandard _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilLatchedMechanical _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic1 _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilLatchedMagnetic2 _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilOnDelay _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilOffDelay _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilOnOffDelay _
                             OrElse o.Type = Enum_ObjType.Wiring_CoilIntermittent _
                             OrElse o.Type = Enum_ObjType.Wiring_ProtectionThermalRelay3P)
        ' Each coil is checked by its own type. Two coils sharing a name both pass when one
        ' matching contact exists, and the duplicate is left to the unique-name check.
        For Each o_coil In oCoilGroup
            Select Case o_coil.Type
                Case Enum_ObjType.Wiring_CoilStandard
                    ' A standard coil is satisfied by either a plain auxiliary contact or a power
                    ' contact with its name.
                    If oAuxGroup.Count(Function(x) (x.DrawID.Name = o_coil.DrawID.Name AndAlso
                                                    (x.Type = Enum_ObjType.Wiring_AuxContactNO OrElse
                                                     x.Type = Enum_ObjType.Wiring_AuxContactNC OrElse
                                                     x.Type = Enum_ObjType.Wiring_AuxContactChangeover)) OrElse
                                                   (x.DrawID.Name = o_coil.DrawID.Name AndAlso
                                                    (x.Type = Enum_ObjType.Wiring_PowerContact2P OrElse
                                                     x.Type = Enum_ObjType.Wiring_PowerContact3P OrElse
                                                     x.Type = Enum_ObjType.Wiring_PowerContact4P))) = 0 Then
                        SimuLog_AddMessage(level, "Coil '" & o_coil.DrawID.Name & "' has no power/auxiliary contacts.")
                    End If

                Case Enum_ObjType.Wiring_CoilLatchedMechanical, Enum_ObjType.Wiring_CoilLatchedMagnetic1, Enum_ObjType.Wiring_CoilLatchedMagnetic2
                    ' Latched coils count only plain auxiliary contacts. A power contact with
                    ' their name does not satisfy this check.
                    If oAuxGroup.Count(Function(x) x.DrawID.Name = o_coil.DrawID.Name AndAlso
                                                   (x.Type = Enum_ObjType.Wiring_AuxContactNO OrElse
                                                    x.Type = Enum_ObjType.Wiring_AuxContactNC OrElse
                                                    x.Type = Enum_ObjType.Wiring_AuxContactChangeover)) = 0 Then
                        SimuLog_AddMessage(level, "Latched coil '" & o_coil.DrawID.Name & "' has no auxiliary contacts.")
                    End If

                ' Only on-delay contacts count here, although the contact check accepts a plain
                ' contact under an on-delay coil. For example, an on-delay coil "T1" with only a
                ' plain NO contact "T1" passes the contact check, because countOnDelayCoil is 1.
                ' It is still reported here as having no auxiliary contacts.
                Case Enum_ObjType.Wiring_CoilOnDelay
                    If oAuxGroup.Count(Function(x) x.DrawID.Name = o_coil.DrawID.Name AndAlso
                                                   (x.Type = Enum_ObjType.Wiring_AuxContactNOOnDelay OrElse
                                                    x.Type = Enum_ObjType.Wiring_AuxContactNCOnDelay OrElse
                                                    x.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnDelay)) = 0 Then
                        SimuLog_AddMessage(level, "On-delay coil '" & o_coil.DrawID.Name & "' has no auxiliary contacts.")
                    End If

                ' Only the three off-delay contact types satisfy this coil. Plain and other delay
                ' contacts with its name are ignored.
                Case Enum_ObjType.Wiring_CoilOffDelay
                    If oAuxGroup.Count(Function(x) x.DrawID.Name = o_coil.DrawID.Name AndAlso
                                                   (x.Type = Enum_ObjType.Wiring_AuxContactNOOffDelay OrElse
                                                    x.Type = Enum_ObjType.Wiring_AuxContactNCOffDelay OrElse
                                                    x.Type = Enum_ObjType.Wiring_AuxContactChangeoverOffDelay)) = 0 Then
                        SimuLog_AddMessage(level, "Off-delay coil '" & o_coil.DrawID.Name & "' has no auxiliary contacts.")
                    End If

                ' Only the three on-off-delay contact types satisfy this coil.
                Case Enum_ObjType.Wiring_CoilOnOffDelay
                    If oAuxGroup.Count(Function(x) x.DrawID.Name = o_coil.DrawID.Name AndAlso
                                                   (x.Type = Enum_ObjType.Wiring_AuxContactNOOnOffDelay OrElse
                                                    x.Type = Enum_ObjType.Wiring_AuxContactNCOnOffDelay OrElse
                                                    x.Type = Enum_ObjType.Wiring_AuxContactChangeoverOnOffDelay)) = 0 Then
                        SimuLog_AddMessage(level, "On–Off-delay coil '" & o_coil.DrawID.Name & "' has no auxiliary contacts.")
                    End If

                ' Only the two thermal contact types count. A power contact named after the relay
                ' passes the contact check, but it leaves the relay reported here.
                Case Enum_ObjType.Wiring_ProtectionThermalRelay3P
                    If oAuxGroup.Count(Function(x) x.DrawID.Name = o_coil.DrawID.Name AndAlso
                                                   (x.Type = Enum_ObjType.Wiring_AuxContactNOThermal OrElse
                                                    x.Type = Enum_ObjType.Wiring_AuxContactNCThermal)) = 0 Then
                        SimuLog_AddMessage(level, "Thermal overload relay '" & o_coil.DrawID.Name & "' has no auxiliary contacts.")
                    End If
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Reports outgoing cross-references whose name is reused within the same terminal count.
    ''' Wiring and mounting variants of one terminal count share a name space. For example, a
    ''' Wiring_PowerLineOutgoing2T "A" and a Mounting_PowerLineOutgoing2T "A" both log a message.
    ''' </summary>
    Private Sub SimuStart_Check_OutgoingUniqueNameType(ByVal level As Enum_SimuLog_Level)
        Dim oGroup = From o As clsObject In Me.Objects
                     Where (o.Type = Enum_ObjType.Wiring_PowerLineOutgoing1T _
                         OrElse o.Type = Enum_ObjType.Wiring_PowerLineOutgoing2T _
                         OrElse o.Type = Enum_ObjType.Wiring_PowerLineOutgoing3T _
                         OrElse o.Type = Enum_ObjType.Wiring_PowerLineOutgoing4T _
                         OrElse o.Type = Enum_ObjType.Wiring_PowerLineOutgoing5T _
                         OrElse o.Type = Enum_ObjType.Mounting_PowerLineOutgoing1T _
                         OrElse o.Type = Enum_ObjType.Mounting_PowerLineOutgoing2T _
                         OrElse o.Type = Enum_ObjType.Mounting_PowerLineOutgoing3T _
                         OrElse o.Type = Enum_ObjType.Mounting_PowerLineOutgoing4T _
                         OrElse o.Type = Enum_ObjType.Mounting_PowerLineOutgoing5T _
                         OrElse o.Type = Enum_ObjType.Mounting2D_CrossRefOut5T)
        ' The group is re-enumerated by each Count below, as in the other checks.
        For Each o In oGroup
            ' This is set only when another object of the same terminal class has this object's
            ' name.
            Dim check As Boolean = False
            ' Each branch counts only the types of the current object's class, and that count
            ' includes the object itself, so the test is above 1.
            If o.Type = Enum_ObjType.Wiring_PowerLineOutgoing1T OrElse
               o.Type = Enum_ObjType.Mounting_PowerLineOutgoing1T Then
                If oGroup.Count(Function(x) x.DrawID.Name = o.DrawID.Name AndAlso
                                            (x.Type = Enum_ObjType.Wiring_PowerLineOutgoing1T OrElse
                                             x.Type = Enum_ObjType.Mounting_PowerLineOutgoing1T)) > 1 Then
                    check = True
                End If

            ElseIf o.Type = Enum_ObjType.Wiring_PowerLineOutgoing2T OrElse
                   o.Type = Enum_ObjType.Mounting_PowerLineOutgoing2T Then
                If oGroup.Count(Function(x) x.DrawID.Name = o.DrawID.Name AndAlso
                                            (x.Type = Enum_ObjType.Wiring_PowerLineOutgoing2T OrElse
                                             x.Type = Enum_ObjType.Mounting_PowerLineOutgoing2T)) > 1 Then
                    check = True
                End If

            ElseIf o.Type = Enum_ObjType.Wiring_PowerLineOutgoing3T OrElse
                   o.Type = Enum_ObjType.Mounting_PowerLineOutgoing3T Then
                If oGroup.Count(Function(x) x.DrawID.Name = o.DrawID.Name AndAlso
                                            (x.Type = Enum_ObjType.Wiring_PowerLineOutgoing3T OrElse
                                             x.Type = Enum_ObjType.Mounting_PowerLineOutgoing3T)) > 1 Then
                    check = True
                End If

            ElseIf o.Type = Enum_ObjType.Wiring_PowerLineOutgoing4T OrElse
                   o.Type = Enum_ObjType.Mounting_PowerLineOutgoing4T Then
                If oGroup.Count(Function(x) x.DrawID.Name = o.DrawID.Name AndAlso
                                            (x.Type = Enum_ObjType.Wiring_PowerLineOutgoing4T OrElse
                                             x.Type = Enum_ObjType.Mounting_PowerLineOutgoing4T)) > 1 Then
                    check = True
                End If

            Else
                ' 5T and CrossRefOut5T share one name space. If "X" is on a 1T and a 5T, neither
                ' object is reported.
                If oGroup.Count(Function(x) x.DrawID.Name = o.DrawID.Name AndAlso
                                            (x.Type = Enum_ObjType.Wiring_PowerLineOutgoing5T OrElse
                                             x.Type = Enum_ObjType.Mounting_PowerLineOutgoing5T OrElse
                                             x.Type = Enum_ObjType.Mounting2D_CrossRefOut5T)) > 1 Then
                    check = True
                End If
            End If

            ' The message is logged per object, so a name used twice in one class logs twice.
            If check Then
                SimuLog_AddMessage(level, "Outgoing cross-reference '" & o.DrawID.Name & "' is defined more than once.")
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reports incoming cross-references that have no outgoing cross-reference with the same name.
    ''' The incoming and outgoing type lists mirror each other, covering 1T to 5T in wiring and
    ''' mounting and the 5T cross-references.
    ''' </summary>
    Private Sub SimuStart_Check_IncomingWithoutOutgoing(ByVal level As Enum_SimuLog_Level)
        Dim oGroup = From o As clsObject In Me.Objects
                     Where (o.Type = Enum_ObjType.Wiring_PowerLineIncoming1T _
                         OrElse o.Type = Enum_ObjType.Wiring_PowerLineIncoming2T _
                         OrElse o.Type = Enum_ObjType.Wiring_PowerLineIncoming3T _
                         OrElse o.Type = Enum_ObjType.Wiring_PowerLineIncoming4T _
                         OrElse o.Type = Enum_ObjType.Wiring_PowerLineIncoming5T _
                         OrElse o.Type = Enum_ObjType.Mounting_PowerLineIncoming1T _
                         OrElse o.Type = Enum_ObjType.Mounting_PowerLineIncoming2T _
                         OrElse o.Type = Enum_ObjType.Mounting_PowerLineIncoming3T _
                         OrElse o.Type = Enum_ObjType.Mounting_PowerLineIncoming4T _
                         OrElse o.Type = Enum_ObjType.Mounting_PowerLineIncoming5T _
                         OrElse o.Type = Enum_ObjType.Mounting2D_CrossRefInc5T)
        ' This is the set of outgoing types an incoming name may match. When it is empty, every
        ' incoming object is reported.
        Dim oRefGroup = From o As clsObject In Me.Objects
                        Where (o.Type = Enum_ObjType.Wiring_PowerLineOutgoing1T _
                            OrElse o.Type = Enum_ObjType.Wiring_PowerLineOutgoing2T _
                            OrElse o.Type = Enum_ObjType.Wiring_PowerLineOutgoing3T _
                            OrElse o.Type = Enum_ObjType.Wiring_PowerLineOutgoing4T _
                            OrElse o.Type = Enum_ObjType.Wiring_PowerLineOutgoing5T _
                            OrElse o.Type = Enum_ObjType.Mounting_PowerLineOutgoing1T _
                            OrElse o.Type = Enum_ObjType.Mounting_PowerLineOutgoing2T _
                            OrElse o.Type = Enum_ObjType.Mounting_PowerLineOutgoing3T _
                            OrElse o.Type = Enum_ObjType.Mounting_PowerLineOutgoing4T _
                            OrElse o.Type = Enum_ObjType.Mounting_PowerLineOutgoing5T _
                            OrElse o.Type = Enum_ObjType.Mounting2D_CrossRefOut5T)

        ' Every branch below applies the same name-only test to the whole outgoing group, so the
        ' terminal count never has to agree.
        For Each o In oGroup
            Dim check As Boolean = False
            If o.Type = Enum_ObjType.Wiring_PowerLineIncoming1T OrElse
               o.Type = Enum_ObjType.Mounting_PowerLineIncoming1T Then
                ' For example, a 3T incoming "L1" whose only namesake is a 1T outgoing "L1" counts
                ' 1 and is not reported.
                If oRefGroup.Count(Function(x) x.DrawID.Name = o.DrawID.Name) = 0 Then
                    check = True
                End If

            ElseIf o.Type = Enum_ObjType.Wiring_PowerLineIncoming2T OrElse
                   o.Type = Enum_ObjType.Mounting_PowerLineIncoming2T Then
                If oRefGroup.Count(Function(x) x.DrawID.Name = o.DrawID.Name) = 0 Then
                    check = True
                End If

            ElseIf o.Type = Enum_ObjType.Wiring_PowerLineIncoming3T OrElse
                   o.Type = Enum_ObjType.Mounting_PowerLineIncoming3T Then
                If oRefGroup.Count(Function(x) x.DrawID.Name = o.DrawID.Name) = 0 Then
                    check = True
                End If

            ElseIf o.Type = Enum_ObjType.Wiring_PowerLineIncoming4T OrElse
                   o.Type = Enum_ObjType.Mounting_PowerLineIncoming4T Then
                If oRefGroup.Count(Function(x) x.DrawID.Name = o.DrawID.Name) = 0 Then
                    check = True
                End If

            Else
                If oRefGroup.Count(Function(x) x.DrawID.Name = o.DrawID.Name) = 0 Then
                    check = True
                End If
            End If

            ' This logs one message per unmatched incoming object. Several incoming objects with
            ' the same missing name each log.
            If check Then
                SimuLog_AddMessage(level, "Incoming cross-reference '" & o.DrawID.Name & "' has no matching outgoing cross-reference.")
            End If
        Next
    End Sub

#End Region
#Region " Simu_Stop"
    ''' <summary>
    ''' The Running test makes the call do nothing when no simulation is running, so a second stop
    ''' request leaves objects untouched. Clearing the flag does not interrupt SimuLoop mid-frame.
    ''' The loop finishes its current pass and exits at its next test of Running.
    ''' </summary>
    Public Sub SimuStop() 'click / request to stop
        If Me.Running Then
            Me.Running = False
            ' This runs on the caller's thread right after the flag is cleared, so it can run
            ' while SimuLoop is still completing its last frame.
            SimuResetData()
        End If
    End Sub
    ''' <summary>
    ''' This is public, so it can return objects to State0 and stop their timers without going
    ''' through SimuStop and its Running test.
    ''' </summary>
    Public Sub SimuResetData()
        Me.Objects.ForEach(Sub(o)
                               ' Every object is set to State0, whatever its type and whether or
                               ' not the simulation touched it.
                               o.DrawInfoState = Enum_DrawInfoState.State0
                               ' Each timer in every object's FTimers list is stopped. Nothing
                               ' else about the timer is set here.
                               o.FTimers.ForEach(Sub(t) t.Stop()) 'stop all timers
                           End Sub)
    End Sub
#End Region
#Region " Simu_Loop"
    ''' <summary>
    ''' The loop body runs only while Running is true, so the caller must set Running before
    ''' calling. Otherwise only the counter reset and the node pre-reset take place. The method
    ''' blocks its thread until Running becomes false.
    ''' </summary>
    Private Sub SimuLoop()
        ' This measures time from the start of the run. Timer deltas come from it, not from the
        ' frame stopwatch.
        Dim sw_simu As Stopwatch = Stopwatch.StartNew                           'time origin
        ' This measures only the work of one frame. The frame limiter reads it to decide how long
        ' to sleep.
        Dim sw_frame As New Stopwatch
        ' Because this starts at 0, the first delta is the few milliseconds since sw_simu started,
        ' so timers barely move on the first frame.
        Dim last_sim_ms As Long = 0
        ' This is reset at the start of every run, so a new run does not carry the previous run's
        ' value.
        power_group = 0

        ' This is called once per run, before the first frame, unlike the per-frame resets inside
        ' the loop.
        Simu_NodePower_PreReset()                                               'reset all power nodes states in all objects

        'Do until STOP
        Do While Running

            ' The restart comes before any work, so elapsed covers this frame's updates and event
            ' handlers but not the sleep at the end of the previous frame.
            sw_frame.Restart()

            Dim now_sim_ms As Long = sw_simu.ElapsedMilliseconds                'o tempo atual de simulação
            ' The delta includes the previous frame's sleep, so timers follow wall time. For
            ' example, frames starting at 0, 52 and 104 ms give deltas of 52 each. An overrun
            ' frame simply yields a larger delta on the next pass.
            Dim deltaMs As Long = now_sim_ms - last_sim_ms                      'quanto tempo passou desde o último frame
            last_sim_ms = now_sim_ms

            'Update_Time_State_for_all_FTimers
            For Each o As clsObject In Me.Objects    'delta time
                ' Every timer of every object gets the same delta, and all timers are advanced
                ' before any state or power update reads them in this frame.
                For Each t As clsFTimer In o.FTimers
                    t.UpdateMs(deltaMs)
                Next
            Next

            ' The sequence runs in a fixed order: user clicks first, then node links are reset and
            ' rebuilt, then power nodes are reset and set, then coil, contact and load states,
            ' then checks. Moving a step changes whether later steps see this frame's values or
            ' the previous frame's.
            Simu_State_Update_Aux_ByUserClick()                                 'update auxiliary state by user click
            Simu_NodeLink_Reset()                                               'reset all linked nodes
            Simu_NodeLink_Set_PowerLines()                                      'set linked nodes by power lines
            Simu_NodeLink_Set_ByPowerLines()                                    'set linked nodes for all switches refered by their power lines backward
            Simu_NodeLink_Update_OutgoingIncoming()                             'set linked nodes for all switches refered by their incoming/outgoing pair
            Simu_NodePower_Reset()                                              'reset all pass-switch power nodes
            Simu_NodePower_Set_ByPowerSources()                                 'screen all power sources and set power flowing
            Simu_NodePower_Set_ByInOut()                                        'check all switches for powered nodes on the other side
            Simu_State_Update_CoilAndAux()                                      'update auxiliary state
            Simu_State_Update_Loads()                                           'update loads state
            Simu_Checks()                                                       'check even not simulated objects like amperometers etc.

            ' RaiseEvent calls handlers synchronously on this thread after all updates, so
            ' handlers see a complete frame. Their run time also counts toward elapsed and
            ' shortens the sleep.
            RaiseEvent SimuUpdated()

            ' --- FRAME LIMITER ---
            Dim elapsed As Long = sw_frame.ElapsedMilliseconds                  'dt real da simulação real
            ' For example, with scanTimeMs at 50 and 12 ms of work, sleepMs is 38 and the frame
            ' lasts about 50 ms. With 70 ms of work, sleepMs is -20, no sleep occurs, and nothing
            ' is made up on later frames.
            Dim sleepMs As Long = scanTimeMs - elapsed
            'Si se pasó del límite (sleepMs <= 0), no dormir y continuar el ciclo lo más rápido posible
            If sleepMs > 0 Then
                ' Sleeping here also delays the next test of Running, so a stop request can wait
                ' up to one scan interval before the loop exits.
                Threading.Thread.Sleep(CInt(sleepMs))
            End If
        Loop
    End Sub


#End Region
End Class
