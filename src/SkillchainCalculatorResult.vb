''' <summary>
''' Gathers calculated skillchains into eighteen lists, one per SkillchainElement outcome, and turns
''' them into a text report with a titled section for each non-empty list. Callers pass each chain
''' to Add together with the element it produced; Add picks the list by comparing that element
''' against the ffcGeneral values and appends under that list's own lock. ToString then builds every
''' non-empty section at once with Parallel.Invoke. Each action goes through a wrapper that pairs a
''' list with its header and calls CreateSection to sort and filter the lines, and ToString joins
''' the results by SkillchainElement value, highest first. ToString and Count read the lists without
''' taking the locks that Add uses.
''' </summary>
Public Class SkillchainCalculatorResult


    ''' <summary>
    ''' One list per element. Each list object is also the lock taken in Add, so it must not be
    ''' replaced with a new instance.
    ''' </summary>
    Private LiquefactionSkillchains As New List(Of Skillchain)
    Private DetonationSkillchains As New List(Of Skillchain)
    Private ImpactionSkillchains As New List(Of Skillchain)
    Private ScissionSkillchains As New List(Of Skillchain)
    Private IndurationSkillchains As New List(Of Skillchain)
    Private ReverberationSkillchains As New List(Of Skillchain)
    Private TransfixionSkillchains As New List(Of Skillchain)
    Private CompressionSkillchains As New List(Of Skillchain)
    Private FusionSkillchains As New List(Of Skillchain)
    Private DistortionSkillchains As New List(Of Skillchain)
    Private FragmentationSkillchains As New List(Of Skillchain)
    Private GravitationSkillchains As New List(Of Skillchain)
    Private DarknessSkillchains As New List(Of Skillchain)
    Private LightSkillchains As New List(Of Skillchain)
    Private DoubleDarknessSkillchains As New List(Of Skillchain)
    Private DoubleLightSkillchains As New List(Of Skillchain)
    Private UmbraSkillchains As New List(Of Skillchain)
    Private RadianceSkillchains As New List(Of Skillchain)

    ''' <summary>
    ''' Section titles. CreateSection recognises the Radiance and Umbra sections by the start of
    ''' these texts, so changing those two headers changes which lines are printed.
    ''' </summary>
    Private Const LiquefactionHeader As String = "Liquefaction (Fire) - Level 1"
    Private Const DetonationHeader As String = "Detonation (Wind) - Level 1"
    Private Const ImpactionHeader As String = "Impaction (Lightning) - Level 1"
    Private Const ScissionHeader As String = "Scission (Earth) - Level 1"
    Private Const IndurationHeader As String = "Induration (Ice) - Level 1"
    Private Const ReverberationHeader As String = "Reverberation (Water) - Level 1"
    Private Const TransfixionHeader As String = "Transfixion (Light) - Level 1"
    Private Const CompressionHeader As String = "Compression (Dark) - Level 1"
    Private Const FusionHeader As String = "Fusion (Fire, Light) - Level 2"
    Private Const DistortionHeader As String = "Distortion (Ice, Water) - Level 2"
    Private Const FragmentationHeader As String = "Fragmentation (Wind, Lightning) - Level 2"
    Private Const GravitationHeader As String = "Gravitation (Earth, Dark) - Level 2"
    Private Const DarknessHeader As String = "Darkness (Earth, Ice, Water, Dark) - Level 3"
    Private Const LightHeader As String = "Light (Fire, Wind, Lightning, Light) - Level 3"
    Private Const DoubleDarknessHeader As String = "Double Darkness (Earth, Ice, Water, Dark) - Level 3"
    Private Const DoubleLightHeader As String = "Double Light (Fire, Wind, Lightning, Light) - Level 3"
    Private Const UmbraHeader As String = "Umbra (Earth, Ice, Water, Dark) - Level 4"
    Private Const RadianceHeader As String = "Radiance (Fire, Wind, Lightning, Light) - Level 4"


    ''' <summary>
    ''' The lists are created by their field initialisers, so a new instance starts with every list
    ''' empty, Count returning 0 and ToString returning an empty string.
    ''' </summary>
    Sub New()

    End Sub

    ''' <summary>
    ''' The list is chosen by inputElement, not by the chain's own DiscoveredElement. An element
    ''' matching none of the branches is dropped without error. Each list has its own lock, so adds
    ''' from several threads for different elements do not wait on each other.
    ''' </summary>
    Sub Add(ByRef inputSkillchain As Skillchain, ByRef inputElement As SkillchainElement)

        ' The branches are tested in order and the first Equals match wins, so if two of the
        ' compared values were equal, every chain for either would go to the earlier list. Both
        ' parameters are ByRef but never assigned here, so the caller's variables are left
        ' unchanged.
        If inputElement.Equals(ffcGeneral.Scission) Then
            ' List(Of T).Add is not safe for concurrent writers because it may grow the backing
            ' array; holding the list's lock means two adds to the same element cannot lose an
            ' item.
            SyncLock ScissionSkillchains
                ScissionSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Detonation) Then
            SyncLock DetonationSkillchains
                DetonationSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Liquefaction) Then
            SyncLock LiquefactionSkillchains
                LiquefactionSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Gravitation) Then
            SyncLock GravitationSkillchains
                GravitationSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Fusion) Then
            SyncLock FusionSkillchains
                FusionSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Reverberation) Then
            SyncLock ReverberationSkillchains
                ReverberationSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Impaction) Then
            SyncLock ImpactionSkillchains
                ImpactionSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Light) Then
            SyncLock LightSkillchains
                LightSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Darkness) Then
            SyncLock DarknessSkillchains
                DarknessSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.DoubleLight) Then
            ' DoubleLight and Light are separate branches, so a chain reported as DoubleLight goes
            ' only to its own list and never to LightSkillchains.
            SyncLock DoubleLightSkillchains
                DoubleLightSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.DoubleDarkness) Then
            SyncLock DoubleDarknessSkillchains
                DoubleDarknessSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Radiance) Then
            ' Chains stored under Radiance or Umbra keep their "K)" lines in the report; chains
            ' added under any other element may be hidden from the text but are still counted.
            SyncLock RadianceSkillchains
                RadianceSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Umbra) Then
            SyncLock UmbraSkillchains
                UmbraSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Fragmentation) Then
            SyncLock FragmentationSkillchains
                FragmentationSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Distortion) Then
            SyncLock DistortionSkillchains
                DistortionSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Compression) Then
            SyncLock CompressionSkillchains
                CompressionSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Transfixion) Then
            SyncLock TransfixionSkillchains
                TransfixionSkillchains.Add(inputSkillchain)
            End SyncLock


        ElseIf inputElement.Equals(ffcGeneral.Induration) Then
            ' Induration is the last branch; an element that gets past it adds nothing, and Count
            ' does not change.
            SyncLock IndurationSkillchains
                IndurationSkillchains.Add(inputSkillchain)
            End SyncLock


        End If


    End Sub
    ''' <summary>
    ''' An empty list gives an empty builder, so no header is written for it. Otherwise the output
    ''' is the header, a blank line, one line per chain, and a closing blank line.
    ''' </summary>
    Private Function CreateSection(ByRef inputList As List(Of Skillchain), ByRef inputHeader As String)
        ' A fresh builder per call lets the parallel actions in ToString each build their own
        ' section without sharing a buffer. Both parameters are ByRef but only read, so the
        ' caller's list and header are not replaced.
        Dim SB = New System.Text.StringBuilder

        If inputList.Count > 0 Then
            ' Two line breaks after the header leave one empty line between the title and the
            ' first chain.
            SB.Append(inputHeader).Append(vbNewLine).Append(vbNewLine)

            ' Longest chains first by ChainStepsNew. Chains of equal length are ordered by their
            ' printed text, so each section's output is repeatable between runs.
            For Each s In inputList.OrderByDescending(Function(x) x.ChainStepsNew).ThenBy(Function(x) x.ToString)

                ' The sort's ThenBy compares these same strings with the default comparer, which
                ' follows the current culture, so tie order can differ between cultures. Worked
                ' case: chains with ChainStepsNew 3, 2 and 3 print as the two 3-step chains,
                ' ordered by their text, then the 2-step one.
                Dim sOutput = s.ToString

                ' Lines containing "K)" are left out, except in the Radiance and Umbra sections.
                If Not sOutput.ContainsIgnoreCase("K)") Or (inputHeader.StartsWith("Radiance") Or inputHeader.StartsWith("Umbra")) Then


                    ' Not binds tighter than Or, so the test reads (line lacks "K)") Or (header is
                    ' Radiance or Umbra), and Or evaluates both sides. A section whose every line
                    ' is filtered out still prints its header and blank lines with no chains under
                    ' them, for example a Fusion list of two chains that both contain "K)".
                    SB.Append(sOutput).Append(vbNewLine)
                End If

                sOutput = ""

            Next
            ' The trailing blank line keeps this section apart from the next one when ToString
            ' appends the builders back to back.
            SB.Append(vbNewLine)
        End If


        ' Declared without an As clause, the function returns Object, which each wrapper returns
        ' as a StringBuilder, so ToString can append it directly.
        Return SB
    End Function

    Public Overloads Overrides Function ToString() As String
        ' SB collects the final report; the text for each section goes into _sarray first, so the
        ' parallel actions never write to one shared builder.
        Dim SB As New System.Text.StringBuilder
        ' Eighteen slots, indexes 0 to 17, addressed by SkillchainElement values. Each value used
        ' below must fall in that range and be distinct, or a section is overwritten or the index
        ' throws.
        Dim _sarray(17) As System.Text.StringBuilder

        ' Each action writes only its own slot, so the array needs no lock. Parallel.Invoke
        ' returns only after every action has finished, and any exception thrown inside reaches
        ' the caller wrapped in an AggregateException.
        Parallel.Invoke(Sub()
                            ' A slot left Nothing for an empty list is skipped when joining.
                            If RadianceSkillchains.Count > 0 Then
                                ' The slot ends up holding the builder returned by the wrapper,
                                ' which replaces the one created just before. Only this outer
                                ' count test leaves the slot Nothing for an empty list.
                                _sarray(SkillchainElement.Radiance) = New System.Text.StringBuilder
                                _sarray(SkillchainElement.Radiance) = CreateSectionRadiance()
                            End If
                        End Sub,
                    Sub()
                        ' Umbra and Radiance sections are built like any other; their different
                        ' filtering comes only from the header text passed to CreateSection.
                        If UmbraSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Umbra) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Umbra) = CreateSectionUmbra()
                        End If
                    End Sub,
                    Sub()
                        If DoubleLightSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.DoubleLight) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.DoubleLight) = CreateSectionDoubleLight()
                        End If
                    End Sub,
                    Sub()
                        ' The actions may run in any order and on any thread, so none can depend
                        ' on another slot already being filled.
                        If DoubleDarknessSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.DoubleDarkness) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.DoubleDarkness) = CreateSectionDoubleDarkness()
                        End If
                    End Sub,
                    Sub()
                        ' Light and Darkness sections print after Double Light and Double Darkness
                        ' only if their SkillchainElement values are lower; the join order
                        ' decides, not the order of these actions.
                        If LightSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Light) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Light) = CreateSectionLight()
                        End If
                    End Sub,
                    Sub()
                        If DarknessSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Darkness) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Darkness) = CreateSectionDarkness()
                        End If
                    End Sub,
                    Sub()
                        ' Sorting in CreateSection builds a new sequence and leaves the list
                        ' itself in insertion order, so several actions reading lists at once do
                        ' not reorder them.
                        If FusionSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Fusion) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Fusion) = CreateSectionFusion()
                        End If
                    End Sub,
                    Sub()
                        If FragmentationSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Fragmentation) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Fragmentation) = CreateSectionFragmentation()
                        End If
                    End Sub,
                    Sub()
                        If DistortionSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Distortion) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Distortion) = CreateSectionDistortion()
                        End If
                    End Sub,
                    Sub()
                        If GravitationSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Gravitation) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Gravitation) = CreateSectionGravitation()
                        End If
                    End Sub,
                    Sub()
                        ' The eighteen actions match the eighteen lists one to one; a list without
                        ' an action would never appear in the text even though Count includes it.
                        If LiquefactionSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Liquefaction) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Liquefaction) = CreateSectionLiquefaction()
                        End If
                    End Sub,
                    Sub()
                        If TransfixionSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Transfixion) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Transfixion) = CreateSectionTransfixion()
                        End If
                    End Sub,
                    Sub()
                        If DetonationSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Detonation) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Detonation) = CreateSectionDetonation()
                        End If
                    End Sub,
                    Sub()
                        If ImpactionSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Impaction) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Impaction) = CreateSectionImpaction()
                        End If
                    End Sub,
                    Sub()
                        If IndurationSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Induration) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Induration) = CreateSectionInduration()
                        End If
                    End Sub,
                    Sub()
                        If ReverberationSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Reverberation) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Reverberation) = CreateSectionReverberation()
                        End If
                    End Sub,
                    Sub()
                        If ScissionSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Scission) = New System.Text.StringBuilder
                            _sarray(SkillchainElement.Scission) = CreateSectionScission()
                        End If
                    End Sub,
                    Sub()
                        If CompressionSkillchains.Count > 0 Then
                            _sarray(SkillchainElement.Compression) = New System.Text.StringBuilder
                            ' When an action throws, ToString never reaches the join below, so no
                            ' partial report is returned.
                            _sarray(SkillchainElement.Compression) = CreateSectionCompression()
                        End If
                    End Sub)

        ' Joining runs from index 17 down to 0. Section order therefore follows the
        ' SkillchainElement values, highest first, not the order of the actions above.
        Dim _Temp = 17
        ' Do ... Loop Until tests after the body, so index 0 is still visited: with _Temp at 0 the
        ' slot is appended, _Temp becomes -1, and the loop ends. Trace: with slots 12 and 3 filled
        ' and the rest Nothing, the result is section 12's text followed by section 3's.
        Do
            If _sarray(_Temp) IsNot Nothing Then
                ' SB is only touched here, after Parallel.Invoke has returned, so appending needs
                ' no lock.
                SB.Append(_sarray(_Temp))
            End If
            _Temp -= 1
        Loop Until _Temp < 0


        ' With every list empty, no slot is set and the result is an empty string.
        Return SB.ToString
    End Function

    ''' <summary>
    ''' Counts every stored chain, including the lines CreateSection leaves out of the text. It can
    ''' be nonzero while the text shows no chains.
    ''' </summary>
    Public Function Count() As Integer
        ' Sums the raw list sizes, reading them without the Add locks; Add does not check for
        ' duplicates, so a chain added twice is counted twice.
        Return LiquefactionSkillchains.Count + DetonationSkillchains.Count + ImpactionSkillchains.Count + ScissionSkillchains.Count + IndurationSkillchains.Count + ReverberationSkillchains.Count + TransfixionSkillchains.Count + CompressionSkillchains.Count + FusionSkillchains.Count + DistortionSkillchains.Count + FragmentationSkillchains.Count + GravitationSkillchains.Count + DarknessSkillchains.Count + LightSkillchains.Count + DoubleDarknessSkillchains.Count + DoubleLightSkillchains.Count + UmbraSkillchains.Count + RadianceSkillchains.Count
    End Function
#Region "Section Filler Functions"
    ''' <summary>
    ''' Each wrapper pairs one list with its header, and that pairing is what puts chains under the
    ''' right title.
    ''' </summary>
    Private Function CreateSectionRadiance() As System.Text.StringBuilder
        Return CreateSection(RadianceSkillchains, RadianceHeader)
    End Function

    Private Function CreateSectionUmbra() As System.Text.StringBuilder
        ' Passing UmbraHeader is what keeps "K)" lines in this section, since CreateSection checks
        ' how the header starts.
        Return CreateSection(UmbraSkillchains, UmbraHeader)
    End Function

    Private Function CreateSectionDoubleLight() As System.Text.StringBuilder
        Return CreateSection(DoubleLightSkillchains, DoubleLightHeader)
    End Function

    Private Function CreateSectionDoubleDarkness() As System.Text.StringBuilder
        Return CreateSection(DoubleDarknessSkillchains, DoubleDarknessHeader)
    End Function

    Private Function CreateSectionLight() As System.Text.StringBuilder
        Return CreateSection(LightSkillchains, LightHeader)
    End Function

    Private Function CreateSectionDarkness() As System.Text.StringBuilder
        Return CreateSection(DarknessSkillchains, DarknessHeader)
    End Function

    Private Function CreateSectionFusion() As System.Text.StringBuilder
        Return CreateSection(FusionSkillchains, FusionHeader)
    End Function

    Private Function CreateSectionFragmentation() As System.Text.StringBuilder
        Return CreateSection(FragmentationSkillchains, FragmentationHeader)
    End Function

    Private Function CreateSectionDistortion() As System.Text.StringBuilder
        Return CreateSection(DistortionSkillchains, DistortionHeader)
    End Function

    Private Function CreateSectionGravitation() As System.Text.StringBuilder
        Return CreateSection(GravitationSkillchains, GravitationHeader)
    End Function

    Private Function CreateSectionLiquefaction() As System.Text.StringBuilder
        Return CreateSection(LiquefactionSkillchains, LiquefactionHeader)
    End Function

    Private Function CreateSectionTransfixion() As System.Text.StringBuilder
        Return CreateSection(TransfixionSkillchains, TransfixionHeader)
    End Function

    Private Function CreateSectionDetonation() As System.Text.StringBuilder
        Return CreateSection(DetonationSkillchains, DetonationHeader)
    End Function

    Private Function CreateSectionImpaction() As System.Text.StringBuilder
        Return CreateSection(ImpactionSkillchains, ImpactionHeader)
    End Function

    Private Function CreateSectionInduration() As System.Text.StringBuilder
        Return CreateSection(IndurationSkillchains, IndurationHeader)
    End Function

    Private Function CreateSectionReverberation() As System.Text.StringBuilder
        Return CreateSection(ReverberationSkillchains, ReverberationHeader)
    End Function

    Private Function CreateSectionScission() As System.Text.StringBuilder
        Return CreateSection(ScissionSkillchains, ScissionHeader)
    End Function

    ''' <summary>
    ''' Compression is the last wrapper. A new element needs its own list, header, wrapper, Add
    ''' branch, Parallel.Invoke action, Count term and an unused SkillchainElement slot from 0 to
    ''' 17; missing any of these drops its chains from the text or misplaces them.
    ''' </summary>
    Private Function CreateSectionCompression() As System.Text.StringBuilder
        Return CreateSection(CompressionSkillchains, CompressionHeader)
    End Function

#End Region
End Class
