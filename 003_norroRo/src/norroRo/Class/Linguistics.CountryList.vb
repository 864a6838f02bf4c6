Namespace norroRo.[Class]
Partial Public Module Linguistics
#Region "Country"
    ''' <summary>
    ''' Returns a list of countries with their ISO codes and names for the requested culture.
    ''' </summary>
    ''' <param name="Culture">Language to return country names in</param>
    Public Function CountryList(ByVal Culture As String) As List(Of CountryItem)
        ' The whole list is built only when LinguisticsSerialNumber equals _fallbackCulture. On a
        ' mismatch nothing is built and the Else branch throws, so callers never receive a partial
        ' or empty list. The check runs before Culture is used, so a Nothing culture with a
        ' mismatched serial still ends in the exception below rather than a
        ' NullReferenceException.
        If LinguisticsSerialNumber = _fallbackCulture Then
            ' Culture is passed ByVal, so upper-casing it here does not change the caller's
            ' variable. A Nothing culture throws NullReferenceException at this call, before any
            ' entry is built. ToUpperInvariant gives the same result whatever the current thread
            ' culture is. The tests below use exact string equality against MessageResolver(360)
            ' and MessageResolver(382), so input case only stops mattering if those resolved
            ' values are upper-case too.
            Culture = Culture.ToUpperInvariant
            ' A new list is created on every call, so a caller that adds, removes or reorders
            ' entries does not affect later calls. Entries come out in the order of the blocks
            ' below, with no sorting. The finished list holds 235 entries, one per block.
            Dim aResult As New List(Of CountryItem)
            ' Item is given a new CountryItem at the top of every block, and that keeps the
            ' entries distinct. If one instance were reused, all 235 slots in aResult would point
            ' to the same object and show the ISO and Name written by the last block.
            Dim Item As CountryItem

            ' Every block has the same shape: the ISO comes from one resolver index, the Name is
            ' chosen by culture, and the item is appended. For this entry all three branches
            ' resolve index 365, so its name is the same whatever culture is passed.
            Item = New CountryItem With {.ISO = MessageResolver(355)}
            ' In every block the first branch and the Else branch use the same index. A culture
            ' that does not match MessageResolver(382) therefore gets the same name as one
            ' matching MessageResolver(360), and an unrecognised culture raises no error. Branch
            ' order only matters if 360 and 382 ever resolve to the same string; the first branch
            ' would then always win.
            If Culture = MessageResolver(360) Then
                ' A culture equal to MessageResolver(360) lands here, and VB then skips the ElseIf
                ' test, so MessageResolver(382) is not called for this block. Across all 235
                ' blocks, that culture costs three resolver calls per block (ISO, one test, Name),
                ' 705 in total. Every other culture also evaluates the ElseIf test and costs four
                ' calls per block, 940 in total.
                Item.Name = MessageResolver(365)
            ElseIf Culture = MessageResolver(382) Then
                ' This branch is reached only when the upper-cased Culture differs from
                ' MessageResolver(360) but equals MessageResolver(382). A mixed-case argument can
                ' still get here, because the comparison runs on the upper-cased value. For the
                ' entry at position 0 this path also resolves 365, so taking it changes nothing in
                ' the result.
                Item.Name = MessageResolver(365)
            Else
                ' Every culture that matches neither test falls through to here. The = operator on
                ' two Strings follows the Option Compare setting. Under VB's default, Binary, it
                ' compares character codes exactly, so ToUpperInvariant above is the only case
                ' folding applied and no culture-aware matching takes place.
                Item.Name = MessageResolver(365)
            End If
            ' Add is reached only after one of the three branches has set Name, so no entry joins
            ' the list with Name unassigned. Each Add appends at the current Count, which makes an
            ' entry's position equal to the number of blocks above it; this one lands at position
            ' 0.
            aResult.Add(Item)

            ' Only blocks whose middle branch uses a different index give a different name for the
            ' culture matching MessageResolver(382). There is no shared lookup, so a name for
            ' another culture needs its own ElseIf in each block where it should differ.
            Item = New CountryItem With {.ISO = MessageResolver(387)}
            ' Every block resolves indexes 360 and 382 again instead of reading a stored result.
            ' Their results must stay the same for the whole call, or different entries in one
            ' list could carry names for different cultures.
            If Culture = MessageResolver(360) Then
                ' Position 1 trace: a culture matching MessageResolver(360) gets its Name from
                ' 392, and the fallback path below also uses 392. Editing only one of these two
                ' indexes would split the result for the 360 culture from the result for
                ' unrecognised cultures, which agree in this block.
                Item.Name = MessageResolver(392)
            ElseIf Culture = MessageResolver(382) Then
                ' Here the middle branch resolves 405 rather than 392, so the culture matching
                ' MessageResolver(382) sees a different Name for this entry. ISO comes from the
                ' fixed index 387 in the initializer, outside the If, so it is the same whichever
                ' branch runs.
                Item.Name = MessageResolver(405)
            Else
                Item.Name = MessageResolver(392)
            End If
            aResult.Add(Item)

            ' Every block appends exactly one item, whichever branch runs, so the entry at a given
            ' position carries the same ISO for every culture. Two lists built for different
            ' cultures therefore line up position by position and differ only in Name. At position
            ' 2 the ISO is 418, and the Name is 423, or 436 for the 382 culture.
            Item = New CountryItem With {.ISO = MessageResolver(418)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(423)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(436)
            Else
                Item.Name = MessageResolver(423)
            End If
            aResult.Add(Item)

            ' If a resolver call in this block or any later one throws, the exception leaves
            ' CountryList at once. aResult is a local that is never returned on that path, so the
            ' entries already added are dropped and the caller gets no list at all. Position 3
            ' uses ISO 449 with Name 454, or 475 for the 382 culture.
            Item = New CountryItem With {.ISO = MessageResolver(449)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(454)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(475)
            Else
                Item.Name = MessageResolver(454)
            End If
            aResult.Add(Item)

            ' All three branches here resolve the same index, as in many later blocks, so this
            ' entry has one name for every culture. The branches keep the common shape, and
            ' collapsing them into a single assignment would give the same result.
            Item = New CountryItem With {.ISO = MessageResolver(500)}
            ' Position 4 (ISO 500) gets Name 505 on every path, so its text alone does not show
            ' which culture was requested. Both tests are still evaluated here, so a block with
            ' identical branches costs as many resolver calls as one whose branches differ.
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(505)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(505)
            Else
                Item.Name = MessageResolver(505)
            End If
            aResult.Add(Item)

            ' Each call creates fresh CountryItem objects as well as a fresh list. A caller that
            ' edits the ISO or Name of a returned item, such as this one at position 5 with ISO
            ' 518 and Name 523, changes only that object; the next call builds new objects and
            ' resolves both values again.
            Item = New CountryItem With {.ISO = MessageResolver(518)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(523)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(523)
            Else
                Item.Name = MessageResolver(523)
            End If
            aResult.Add(Item)

            ' Position 6 trace: an upper-cased Culture equal to MessageResolver(382), and not to
            ' MessageResolver(360), gives Name 558. Any other culture gives 541. The ISO, from
            ' 536, does not change with the culture.
            Item = New CountryItem With {.ISO = MessageResolver(536)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(541)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(558)
            Else
                Item.Name = MessageResolver(541)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(571)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(576)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(605)
            Else
                Item.Name = MessageResolver(576)
            End If
            aResult.Add(Item)

            ' LinguisticsSerialNumber and _fallbackCulture are compared once, before the first
            ' block. If either changed while the blocks run, this call would still finish and
            ' return the full list, because the check is not repeated per entry. Position 8
            ' resolves ISO 634 and Name 639, or 652 for the 382 culture.
            Item = New CountryItem With {.ISO = MessageResolver(634)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(639)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(652)
            Else
                Item.Name = MessageResolver(639)
            End If
            aResult.Add(Item)

            ' Position 9: ISO 669, Name 674 by default, and 687 for the culture matching
            ' MessageResolver(382). The ElseIf test runs only when the first test has failed, so
            ' the middle name is never chosen for a culture that also equals MessageResolver(360).
            Item = New CountryItem With {.ISO = MessageResolver(669)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(674)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(687)
            Else
                Item.Name = MessageResolver(674)
            End If
            aResult.Add(Item)

            ' Culture, aResult and Item are locals of this call, so two threads running
            ' CountryList at the same time each build their own list. The only module-level values
            ' this function reads directly are LinguisticsSerialNumber and _fallbackCulture, and
            ' both are read before the blocks start. Position 10 uses ISO 700 and Name 705 for all
            ' cultures.
            Item = New CountryItem With {.ISO = MessageResolver(700)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(705)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(705)
            Else
                Item.Name = MessageResolver(705)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(714)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(719)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(732)
            Else
                Item.Name = MessageResolver(719)
            End If
            aResult.Add(Item)

            ' Position 12: ISO 749, Name 754, or 767 for the MessageResolver(382) culture. A
            ' further ElseIf added to give another culture its own name would never run if it
            ' tested a value equal to MessageResolver(360) or MessageResolver(382), since those
            ' matches are taken first.
            Item = New CountryItem With {.ISO = MessageResolver(749)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(754)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(767)
            Else
                Item.Name = MessageResolver(754)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(784)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(789)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(806)
            Else
                Item.Name = MessageResolver(789)
            End If
            aResult.Add(Item)

            ' Removing or reordering blocks shifts every later entry. Deleting one block above
            ' this one would move this entry (ISO 827, Name 832 for all cultures) from position 14
            ' to 13. Callers that reach entries by position rather than by ISO would then read
            ' different countries.
            Item = New CountryItem With {.ISO = MessageResolver(827)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(832)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(832)
            Else
                Item.Name = MessageResolver(832)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(845)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(850)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(850)
            Else
                Item.Name = MessageResolver(850)
            End If
            aResult.Add(Item)

            ' Position 16: ISO 863 and Name 868, switching to 885 only for the culture matching
            ' MessageResolver(382). The 360 branch and the Else agree, so this block in effect
            ' makes a two-way choice: that one culture against all others.
            Item = New CountryItem With {.ISO = MessageResolver(863)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(868)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(885)
            Else
                Item.Name = MessageResolver(868)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(902)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(907)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(907)
            Else
                Item.Name = MessageResolver(907)
            End If
            aResult.Add(Item)

            ' Position 18 (ISO 920) resolves Name 925 on all three paths. Comparing this entry
            ' across lists built for different cultures therefore shows no difference.
            Item = New CountryItem With {.ISO = MessageResolver(920)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(925)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(925)
            Else
                Item.Name = MessageResolver(925)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(938)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(943)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(956)
            Else
                Item.Name = MessageResolver(943)
            End If
            aResult.Add(Item)

            ' The ISO indexes rise from block to block, 355, 387, 418 and so on, with one
            ' exception at position 78, which uses 382; none of the 235 ISO indexes repeats. The
            ' list's order is block order, not index order. Position 20 takes ISO 969 and Name 974
            ' for all cultures.
            Item = New CountryItem With {.ISO = MessageResolver(969)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(974)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(974)
            Else
                Item.Name = MessageResolver(974)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(983)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(988)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(988)
            Else
                Item.Name = MessageResolver(988)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(997)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1002)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1002)
            Else
                Item.Name = MessageResolver(1002)
            End If
            aResult.Add(Item)

            ' Position 23 has ISO 1015 and Name 1020 whatever the culture. Because ISO indexes
            ' never repeat while the Name indexes at positions 48 and 49 do, ISO is the field to
            ' key on when entries must be told apart.
            Item = New CountryItem With {.ISO = MessageResolver(1015)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1020)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1020)
            Else
                Item.Name = MessageResolver(1020)
            End If
            aResult.Add(Item)

            ' Position 24 trace: a culture matching MessageResolver(360) gives Name 1034, one
            ' matching only MessageResolver(382) gives 1047, and anything else gives 1034. ISO
            ' stays 1029 in all three cases.
            Item = New CountryItem With {.ISO = MessageResolver(1029)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1034)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1047)
            Else
                Item.Name = MessageResolver(1034)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1060)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1065)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1065)
            Else
                Item.Name = MessageResolver(1065)
            End If
            aResult.Add(Item)

            ' Position 26: ISO 1078, Name 1083, or 1108 for the 382 culture. Wherever a middle
            ' branch uses its own index, as here, a list built for that culture cannot stand in
            ' for one built for another, so a caller that keeps a list has to keep it per culture.
            Item = New CountryItem With {.ISO = MessageResolver(1078)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1083)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1108)
            Else
                Item.Name = MessageResolver(1083)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1137)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1142)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1155)
            Else
                Item.Name = MessageResolver(1142)
            End If
            aResult.Add(Item)

            ' Position 28 traces as ISO 1168, with Name 1173 by default and 1194 for the
            ' MessageResolver(382) culture. Name is written after ISO, but both are set before the
            ' Add, so readers of the returned list never see one without the other.
            Item = New CountryItem With {.ISO = MessageResolver(1168)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1173)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1194)
            Else
                Item.Name = MessageResolver(1173)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1211)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1216)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1225)
            Else
                Item.Name = MessageResolver(1216)
            End If
            aResult.Add(Item)

            ' Position 30: ISO 1238, Name 1243, or 1284 for the 382 culture. The choice depends
            ' only on the upper-cased Culture, which stays fixed for the whole call, so every
            ' block in one call takes the same kind of branch: first, middle or Else.
            Item = New CountryItem With {.ISO = MessageResolver(1238)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1243)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1284)
            Else
                Item.Name = MessageResolver(1243)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1341)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1346)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1346)
            Else
                Item.Name = MessageResolver(1346)
            End If
            aResult.Add(Item)

            ' Position 32 resolves ISO 1371 and Name 1376, or 1389 where Culture equals
            ' MessageResolver(382) and not MessageResolver(360). Each test compares whole strings,
            ' and Culture is upper-cased but not trimmed. A culture with surrounding spaces, or
            ' one that only starts with the resolved value, therefore falls to the Else.
            Item = New CountryItem With {.ISO = MessageResolver(1371)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1376)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1389)
            Else
                Item.Name = MessageResolver(1376)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1402)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1407)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1407)
            Else
                Item.Name = MessageResolver(1407)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1424)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1429)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1429)
            Else
                Item.Name = MessageResolver(1429)
            End If
            aResult.Add(Item)

            ' Position 35: ISO 1442 and Name 1447, with 1460 for the 382 culture. Exactly one
            ' assignment runs, on a newly created item, so the value chosen here is the only Name
            ' this item receives during the call.
            Item = New CountryItem With {.ISO = MessageResolver(1442)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1447)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1460)
            Else
                Item.Name = MessageResolver(1447)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1477)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1482)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1495)
            Else
                Item.Name = MessageResolver(1482)
            End If
            aResult.Add(Item)

            ' Position 37: ISO 1508, with Name 1513 on the first and fallback paths and 1522 on
            ' the middle one. Only one of the three assignment lines runs, so only one of these
            ' two name indexes is resolved for this block in any call.
            Item = New CountryItem With {.ISO = MessageResolver(1508)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1513)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1522)
            Else
                Item.Name = MessageResolver(1513)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1531)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1536)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1553)
            Else
                Item.Name = MessageResolver(1536)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1566)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1571)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1592)
            Else
                Item.Name = MessageResolver(1571)
            End If
            aResult.Add(Item)

            ' Position 40 trace: ISO 1609, with Name 1614, or 1647 for the MessageResolver(382)
            ' culture. The fallback name 1614 is also what a culture matching MessageResolver(360)
            ' receives, so those two groups of callers see identical text here.
            Item = New CountryItem With {.ISO = MessageResolver(1609)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1614)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1647)
            Else
                Item.Name = MessageResolver(1614)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1688)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1693)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1702)
            Else
                Item.Name = MessageResolver(1693)
            End If
            aResult.Add(Item)

            ' Position 42 (ISO 1711) has Name 1716 on every path. For this entry the three
            ' branches reduce to one outcome, so a wrong culture argument cannot be detected by
            ' reading this entry alone.
            Item = New CountryItem With {.ISO = MessageResolver(1711)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1716)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1716)
            Else
                Item.Name = MessageResolver(1716)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1725)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1730)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1730)
            Else
                Item.Name = MessageResolver(1730)
            End If
            aResult.Add(Item)

            ' Position 44: ISO 1739, Name 1744, or 1769 for the 382 culture. No block checks the
            ' resolved strings, so whatever MessageResolver returns is stored in ISO and Name as
            ' it is, with no validation or trimming.
            Item = New CountryItem With {.ISO = MessageResolver(1739)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1744)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1769)
            Else
                Item.Name = MessageResolver(1744)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1790)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1795)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1828)
            Else
                Item.Name = MessageResolver(1795)
            End If
            aResult.Add(Item)

            ' Position 46 resolves ISO 1865 and Name 1870, or 1883 on the middle branch. After
            ' this Add, Count is 47.
            Item = New CountryItem With {.ISO = MessageResolver(1865)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1870)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1883)
            Else
                Item.Name = MessageResolver(1870)
            End If
            aResult.Add(Item)

            ' Position 47: ISO 1896, Name 1901, or 1914 for the 382 culture. The two entries that
            ' follow, at positions 48 and 49, form a pair whose blocks use identical name indexes.
            Item = New CountryItem With {.ISO = MessageResolver(1896)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1901)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1914)
            Else
                Item.Name = MessageResolver(1901)
            End If
            aResult.Add(Item)

            ' This entry and the next have different ISO indexes but use the same name indexes,
            ' 1932 and 1941, in every branch. Name is therefore not unique in the returned list,
            ' and looking up an ISO from a display name can match two entries.
            Item = New CountryItem With {.ISO = MessageResolver(1927)}
            ' At position 48, ISO comes from 1927 and Name from 1932, or from 1941 for the
            ' MessageResolver(382) culture. The next block repeats both name indexes with ISO
            ' 1950.
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1932)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1941)
            Else
                Item.Name = MessageResolver(1932)
            End If
            aResult.Add(Item)

            ' This entry shares both names with the one above, and only the ISO index tells them
            ' apart. Code that matches entries must key on ISO, not Name.
            Item = New CountryItem With {.ISO = MessageResolver(1950)}
            ' Position 49 repeats the name choice above: 1932 for the 360 and fallback paths, 1941
            ' for the 382 path. Sorting the returned list by Name would put these two side by side
            ' with equal keys and leave their relative order to the sort used.
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1932)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1941)
            Else
                Item.Name = MessageResolver(1932)
            End If
            aResult.Add(Item)

            ' Position 50 begins the run of blocks after the shared-name pair. ISO 1955 and Name
            ' 1960 are the same for every culture.
            Item = New CountryItem With {.ISO = MessageResolver(1955)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1960)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1960)
            Else
                Item.Name = MessageResolver(1960)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1977)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(1982)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(1982)
            Else
                Item.Name = MessageResolver(1982)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(1999)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2004)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2017)
            Else
                Item.Name = MessageResolver(2004)
            End If
            aResult.Add(Item)

            ' Position 53: ISO 2030, Name 2035 on all paths. Where all branches agree, as here,
            ' the culture argument only decides which tests run, not what the entry contains.
            Item = New CountryItem With {.ISO = MessageResolver(2030)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2035)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2035)
            Else
                Item.Name = MessageResolver(2035)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2048)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2053)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2062)
            Else
                Item.Name = MessageResolver(2053)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2071)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2076)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2097)
            Else
                Item.Name = MessageResolver(2076)
            End If
            aResult.Add(Item)

            ' Position 56 trace: ISO 2126, with Name 2131 by default and 2144 for the culture
            ' equal to MessageResolver(382). Two calls that pass that culture in different letter
            ' case reach the same branch here, because both are upper-cased before the tests.
            Item = New CountryItem With {.ISO = MessageResolver(2126)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2131)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2144)
            Else
                Item.Name = MessageResolver(2131)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2157)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2162)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2175)
            Else
                Item.Name = MessageResolver(2162)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2188)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2193)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2193)
            Else
                Item.Name = MessageResolver(2193)
            End If
            aResult.Add(Item)

            ' Position 59: ISO 2206, Name 2211, or 2236 for the 382 culture. After this Add, Count
            ' is 60.
            Item = New CountryItem With {.ISO = MessageResolver(2206)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2211)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2236)
            Else
                Item.Name = MessageResolver(2211)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2269)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2274)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2291)
            Else
                Item.Name = MessageResolver(2274)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2304)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2309)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2309)
            Else
                Item.Name = MessageResolver(2309)
            End If
            aResult.Add(Item)

            ' Position 62: ISO 2322, with Name 2327 for the first and fallback paths and 2336 for
            ' the middle path. A block's three Name indexes are fixed numbers, so which index is
            ' resolved can be read straight from the branch taken.
            Item = New CountryItem With {.ISO = MessageResolver(2322)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2327)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2336)
            Else
                Item.Name = MessageResolver(2327)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2349)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2354)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2354)
            Else
                Item.Name = MessageResolver(2354)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2371)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2376)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2401)
            Else
                Item.Name = MessageResolver(2376)
            End If
            aResult.Add(Item)

            ' Position 65 (ISO 2426) resolves Name 2431 whichever branch runs. Blocks like this
            ' add nothing culture-specific yet still pay for both tests when the first one fails.
            Item = New CountryItem With {.ISO = MessageResolver(2426)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2431)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2431)
            Else
                Item.Name = MessageResolver(2431)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2444)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2449)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2462)
            Else
                Item.Name = MessageResolver(2449)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2475)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2480)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2493)
            Else
                Item.Name = MessageResolver(2480)
            End If
            aResult.Add(Item)

            ' Position 68: ISO 2510, Name 2515, or 2540 for the MessageResolver(382) culture.
            Item = New CountryItem With {.ISO = MessageResolver(2510)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2515)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2540)
            Else
                Item.Name = MessageResolver(2515)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2561)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2566)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2587)
            Else
                Item.Name = MessageResolver(2566)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2608)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2613)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2622)
            Else
                Item.Name = MessageResolver(2613)
            End If
            aResult.Add(Item)

            ' Position 71 traces to ISO 2635, with Name 2640 by default and 2653 for the 382
            ' culture. The tests call MessageResolver afresh in every block, so each test here
            ' costs the same as in the first block.
            Item = New CountryItem With {.ISO = MessageResolver(2635)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2640)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2653)
            Else
                Item.Name = MessageResolver(2640)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2666)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2671)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2680)
            Else
                Item.Name = MessageResolver(2671)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2697)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2702)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2723)
            Else
                Item.Name = MessageResolver(2702)
            End If
            aResult.Add(Item)

            ' Position 74: ISO 2752, Name 2757, or 2794 for the 382 culture. After this Add, Count
            ' is 75.
            Item = New CountryItem With {.ISO = MessageResolver(2752)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2757)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2794)
            Else
                Item.Name = MessageResolver(2757)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2835)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2840)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2849)
            Else
                Item.Name = MessageResolver(2840)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2858)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2863)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2863)
            Else
                Item.Name = MessageResolver(2863)
            End If
            aResult.Add(Item)

            ' Position 77: ISO 2872, Name 2877 for all cultures. The next block, at position 78,
            ' is the one whose ISO index is also the culture test index 382.
            Item = New CountryItem With {.ISO = MessageResolver(2872)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2877)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2877)
            Else
                Item.Name = MessageResolver(2877)
            End If
            aResult.Add(Item)

            ' This ISO index is 382, the same index the culture test compares against in every
            ' block. Changing what index 382 resolves to changes this entry's ISO and also which
            ' callers get the names from the middle branches.
            Item = New CountryItem With {.ISO = MessageResolver(382)}
            ' Position 78 trace: ISO from 382, with Name 2890 for the 360 and fallback paths. Its
            ' ISO index breaks the ascending run between 2872 above and 2920 below. This has no
            ' effect on the list, whose order comes from the blocks alone.
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2890)
            ElseIf Culture = MessageResolver(382) Then
                ' When the upper-cased Culture equals MessageResolver(382), this entry's own ISO
                ' equals Culture and its Name comes from 2903. Passing this entry's ISO string
                ' back as the culture argument therefore selects the middle branch in every block,
                ' unless that string also equals MessageResolver(360).
                Item.Name = MessageResolver(2903)
            Else
                Item.Name = MessageResolver(2890)
            End If
            aResult.Add(Item)

            ' Position 79: ISO 2920, Name 2925 for every culture. From here to the end, blocks sit
            ' ten lines apart, so position equals 79 plus the number of blocks between this one
            ' and the entry.
            Item = New CountryItem With {.ISO = MessageResolver(2920)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2925)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2925)
            Else
                Item.Name = MessageResolver(2925)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2934)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2939)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2939)
            Else
                Item.Name = MessageResolver(2939)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(2952)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2957)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(2966)
            Else
                Item.Name = MessageResolver(2957)
            End If
            aResult.Add(Item)

            ' Position 82: ISO 2983, Name 2988, or 3001 for the MessageResolver(382) culture.
            Item = New CountryItem With {.ISO = MessageResolver(2983)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(2988)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3001)
            Else
                Item.Name = MessageResolver(2988)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3014)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3019)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3019)
            Else
                Item.Name = MessageResolver(3019)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3032)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3037)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3066)
            Else
                Item.Name = MessageResolver(3037)
            End If
            aResult.Add(Item)

            ' Position 85 (ISO 3103) gives Name 3108 on all three paths.
            Item = New CountryItem With {.ISO = MessageResolver(3103)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3108)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3108)
            Else
                Item.Name = MessageResolver(3108)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3125)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3130)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3130)
            Else
                Item.Name = MessageResolver(3130)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3143)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3148)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3148)
            Else
                Item.Name = MessageResolver(3148)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3161)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3166)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3166)
            Else
                Item.Name = MessageResolver(3166)
            End If
            aResult.Add(Item)

            ' Position 89: ISO 3175, Name 3180 by default and 3201 for the 382 culture. After this
            ' Add, Count is 90.
            Item = New CountryItem With {.ISO = MessageResolver(3175)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3180)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3201)
            Else
                Item.Name = MessageResolver(3180)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3222)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3227)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3227)
            Else
                Item.Name = MessageResolver(3227)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3236)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3241)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3241)
            Else
                Item.Name = MessageResolver(3241)
            End If
            aResult.Add(Item)

            ' Position 92: ISO 3250, with Name 3255, or 3292 for the culture that matches
            ' MessageResolver(382) and not MessageResolver(360).
            Item = New CountryItem With {.ISO = MessageResolver(3250)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3255)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3292)
            Else
                Item.Name = MessageResolver(3255)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3329)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3334)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3334)
            Else
                Item.Name = MessageResolver(3334)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3347)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3352)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3365)
            Else
                Item.Name = MessageResolver(3352)
            End If
            aResult.Add(Item)

            ' Position 95 trace: ISO 3378, Name 3383, or 3396 on the middle path. Because the
            ' first and Else branches share 3383, an unrecognised culture and the 360 culture get
            ' matching entries here.
            Item = New CountryItem With {.ISO = MessageResolver(3378)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3383)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3396)
            Else
                Item.Name = MessageResolver(3383)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3405)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3410)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3423)
            Else
                Item.Name = MessageResolver(3410)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3432)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3437)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3446)
            Else
                Item.Name = MessageResolver(3437)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3455)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3460)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3473)
            Else
                Item.Name = MessageResolver(3460)
            End If
            aResult.Add(Item)

            ' Position 99: ISO 3490, Name 3495, or 3504 for the 382 culture. This Add is the
            ' hundredth, so Count becomes 100.
            Item = New CountryItem With {.ISO = MessageResolver(3490)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3495)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3504)
            Else
                Item.Name = MessageResolver(3495)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3513)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3518)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3531)
            Else
                Item.Name = MessageResolver(3518)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3540)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3545)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3545)
            Else
                Item.Name = MessageResolver(3545)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3554)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3559)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3568)
            Else
                Item.Name = MessageResolver(3559)
            End If
            aResult.Add(Item)

            ' Position 103: ISO 3581, with Name 3586 by default and 3631 for the
            ' MessageResolver(382) culture.
            Item = New CountryItem With {.ISO = MessageResolver(3581)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3586)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3631)
            Else
                Item.Name = MessageResolver(3586)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3680)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3685)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3698)
            Else
                Item.Name = MessageResolver(3685)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3711)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3716)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3716)
            Else
                Item.Name = MessageResolver(3716)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3725)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3730)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3730)
            Else
                Item.Name = MessageResolver(3730)
            End If
            aResult.Add(Item)

            ' Position 107: ISO 3739, Name 3744, or 3753 for the 382 culture. An ElseIf added only
            ' to some blocks would leave the new culture with fallback names in the others, so one
            ' list could mix both.
            Item = New CountryItem With {.ISO = MessageResolver(3739)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3744)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3753)
            Else
                Item.Name = MessageResolver(3744)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3766)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3771)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3788)
            Else
                Item.Name = MessageResolver(3771)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3805)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3810)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3819)
            Else
                Item.Name = MessageResolver(3810)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3828)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3833)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3833)
            Else
                Item.Name = MessageResolver(3833)
            End If
            aResult.Add(Item)

            ' Position 111 (ISO 3846) gets Name 3851 for all cultures.
            Item = New CountryItem With {.ISO = MessageResolver(3846)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3851)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3851)
            Else
                Item.Name = MessageResolver(3851)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3860)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3865)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3882)
            Else
                Item.Name = MessageResolver(3865)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3899)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3904)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3904)
            Else
                Item.Name = MessageResolver(3904)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3913)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3918)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3927)
            Else
                Item.Name = MessageResolver(3918)
            End If
            aResult.Add(Item)

            ' Position 115: ISO 3940, Name 3945, or 3958 for the 382 culture. After this Add,
            ' Count is 116.
            Item = New CountryItem With {.ISO = MessageResolver(3940)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3945)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3958)
            Else
                Item.Name = MessageResolver(3945)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3971)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3976)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3976)
            Else
                Item.Name = MessageResolver(3976)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(3989)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(3994)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(3994)
            Else
                Item.Name = MessageResolver(3994)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4007)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4012)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4012)
            Else
                Item.Name = MessageResolver(4012)
            End If
            aResult.Add(Item)

            ' Position 119: ISO 4045 and Name 4050 whichever branch runs.
            Item = New CountryItem With {.ISO = MessageResolver(4045)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4050)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4050)
            Else
                Item.Name = MessageResolver(4050)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4071)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4076)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4089)
            Else
                Item.Name = MessageResolver(4076)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4102)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4107)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4124)
            Else
                Item.Name = MessageResolver(4107)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4137)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4142)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4142)
            Else
                Item.Name = MessageResolver(4142)
            End If
            aResult.Add(Item)

            ' Position 123: ISO 4151, Name 4156, or 4169 for the culture matching
            ' MessageResolver(382).
            Item = New CountryItem With {.ISO = MessageResolver(4151)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4156)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4169)
            Else
                Item.Name = MessageResolver(4156)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4186)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4191)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4208)
            Else
                Item.Name = MessageResolver(4191)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4225)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4230)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4230)
            Else
                Item.Name = MessageResolver(4230)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4239)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4244)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4244)
            Else
                Item.Name = MessageResolver(4244)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4257)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4262)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4275)
            Else
                Item.Name = MessageResolver(4262)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4288)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4293)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4293)
            Else
                Item.Name = MessageResolver(4293)
            End If
            ' This Add is the 129th. List(Of T) starts with no capacity and grows by doubling (4,
            ' 8, 16 up to 128), so it grows here from 128 to 256 slots, the last growth in the
            ' call. After all 235 Adds, 21 slots stay unused.
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4302)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4307)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4307)
            Else
                Item.Name = MessageResolver(4307)
            End If
            aResult.Add(Item)

            ' Position 130: ISO 4316, Name 4321, or 4346 for the 382 culture.
            Item = New CountryItem With {.ISO = MessageResolver(4316)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4321)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4346)
            Else
                Item.Name = MessageResolver(4321)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4367)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4372)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4372)
            Else
                Item.Name = MessageResolver(4372)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4389)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4394)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4411)
            Else
                Item.Name = MessageResolver(4394)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4428)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4433)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4433)
            Else
                Item.Name = MessageResolver(4433)
            End If
            aResult.Add(Item)

            ' Position 134: ISO 4446, Name 4451 on every path.
            Item = New CountryItem With {.ISO = MessageResolver(4446)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4451)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4451)
            Else
                Item.Name = MessageResolver(4451)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4464)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4469)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4478)
            Else
                Item.Name = MessageResolver(4469)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4487)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4492)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4509)
            Else
                Item.Name = MessageResolver(4492)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4526)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4531)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4544)
            Else
                Item.Name = MessageResolver(4531)
            End If
            aResult.Add(Item)

            ' Position 138 (ISO 4553) resolves Name 4558 for all cultures. After this Add, Count
            ' is 139.
            Item = New CountryItem With {.ISO = MessageResolver(4553)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4558)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4558)
            Else
                Item.Name = MessageResolver(4558)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4567)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4572)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4585)
            Else
                Item.Name = MessageResolver(4572)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4598)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4603)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4603)
            Else
                Item.Name = MessageResolver(4603)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4620)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4625)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4625)
            Else
                Item.Name = MessageResolver(4625)
            End If
            aResult.Add(Item)

            ' Position 142: ISO 4642, with Name 4647 by default and 4660 for the
            ' MessageResolver(382) culture.
            Item = New CountryItem With {.ISO = MessageResolver(4642)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4647)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4660)
            Else
                Item.Name = MessageResolver(4647)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4673)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4678)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4695)
            Else
                Item.Name = MessageResolver(4678)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4708)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4713)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4713)
            Else
                Item.Name = MessageResolver(4713)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4726)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4731)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4731)
            Else
                Item.Name = MessageResolver(4731)
            End If
            aResult.Add(Item)

            ' Position 146: ISO 4744, Name 4749 whichever branch runs.
            Item = New CountryItem With {.ISO = MessageResolver(4744)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4749)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4749)
            Else
                Item.Name = MessageResolver(4749)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4758)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4763)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4763)
            Else
                Item.Name = MessageResolver(4763)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4772)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4777)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4794)
            Else
                Item.Name = MessageResolver(4777)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4811)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4816)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4845)
            Else
                Item.Name = MessageResolver(4816)
            End If
            aResult.Add(Item)

            ' Position 150: ISO 4882, Name 4887, or 4920 for the 382 culture. After this Add,
            ' Count is 151.
            Item = New CountryItem With {.ISO = MessageResolver(4882)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4887)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4920)
            Else
                Item.Name = MessageResolver(4887)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(4961)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(4966)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(4983)
            Else
                Item.Name = MessageResolver(4966)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5000)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5005)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5005)
            Else
                Item.Name = MessageResolver(5005)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5018)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5023)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5023)
            Else
                Item.Name = MessageResolver(5023)
            End If
            aResult.Add(Item)

            ' Position 154: ISO 5032 and Name 5037 on all three paths.
            Item = New CountryItem With {.ISO = MessageResolver(5032)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5037)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5037)
            Else
                Item.Name = MessageResolver(5037)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5050)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5055)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5055)
            Else
                Item.Name = MessageResolver(5055)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5064)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5069)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5090)
            Else
                Item.Name = MessageResolver(5069)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5111)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5116)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5149)
            Else
                Item.Name = MessageResolver(5116)
            End If
            aResult.Add(Item)

            ' Position 158: ISO 5178, Name 5183, or 5192 for the culture equal to
            ' MessageResolver(382).
            Item = New CountryItem With {.ISO = MessageResolver(5178)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5183)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5192)
            Else
                Item.Name = MessageResolver(5183)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5205)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5210)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5210)
            Else
                Item.Name = MessageResolver(5210)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5219)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5224)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5224)
            Else
                Item.Name = MessageResolver(5224)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5237)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5242)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5242)
            Else
                Item.Name = MessageResolver(5242)
            End If
            aResult.Add(Item)

            ' Position 162: ISO 5251, with Name 5256 by default and 5285 for the 382 culture.
            Item = New CountryItem With {.ISO = MessageResolver(5251)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5256)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5285)
            Else
                Item.Name = MessageResolver(5256)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5314)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5319)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5319)
            Else
                Item.Name = MessageResolver(5319)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5328)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5333)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5358)
            Else
                Item.Name = MessageResolver(5333)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5379)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5384)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5384)
            Else
                Item.Name = MessageResolver(5384)
            End If
            aResult.Add(Item)

            ' Position 166 (ISO 5397) gives Name 5402 for every culture.
            Item = New CountryItem With {.ISO = MessageResolver(5397)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5402)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5402)
            Else
                Item.Name = MessageResolver(5402)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5411)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5416)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5433)
            Else
                Item.Name = MessageResolver(5416)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5450)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5455)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5476)
            Else
                Item.Name = MessageResolver(5455)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5489)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5494)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5503)
            Else
                Item.Name = MessageResolver(5494)
            End If
            aResult.Add(Item)

            ' Position 170: ISO 5512, Name 5517, or 5542 for the MessageResolver(382) culture.
            ' After this Add, Count is 171.
            Item = New CountryItem With {.ISO = MessageResolver(5512)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5517)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5542)
            Else
                Item.Name = MessageResolver(5517)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5579)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5584)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5584)
            Else
                Item.Name = MessageResolver(5584)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5597)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5602)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5602)
            Else
                Item.Name = MessageResolver(5602)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5619)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5624)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5633)
            Else
                Item.Name = MessageResolver(5624)
            End If
            aResult.Add(Item)

            ' Position 174: ISO 5642, Name 5647, or 5672 on the middle path.
            Item = New CountryItem With {.ISO = MessageResolver(5642)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5647)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5672)
            Else
                Item.Name = MessageResolver(5647)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5705)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5710)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5723)
            Else
                Item.Name = MessageResolver(5710)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5736)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5741)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5766)
            Else
                Item.Name = MessageResolver(5741)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5795)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5800)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5845)
            Else
                Item.Name = MessageResolver(5800)
            End If
            aResult.Add(Item)

            ' Position 178: ISO 5906, Name 5911, or 5928 for the 382 culture.
            Item = New CountryItem With {.ISO = MessageResolver(5906)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5911)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5928)
            Else
                Item.Name = MessageResolver(5911)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(5945)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(5950)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(5991)
            Else
                Item.Name = MessageResolver(5950)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6020)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6025)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6042)
            Else
                Item.Name = MessageResolver(6025)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6055)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6060)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6097)
            Else
                Item.Name = MessageResolver(6060)
            End If
            aResult.Add(Item)

            ' Position 182: ISO 6130, with Name 6135 by default and 6168 for the culture matching
            ' MessageResolver(382).
            Item = New CountryItem With {.ISO = MessageResolver(6130)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6135)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6168)
            Else
                Item.Name = MessageResolver(6135)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6201)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6206)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6247)
            Else
                Item.Name = MessageResolver(6206)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6288)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6293)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6293)
            Else
                Item.Name = MessageResolver(6293)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6302)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6307)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6307)
            Else
                Item.Name = MessageResolver(6307)
            End If
            aResult.Add(Item)

            ' Position 186: ISO 6324, Name 6329, or 6346 for the 382 culture.
            Item = New CountryItem With {.ISO = MessageResolver(6324)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6329)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6346)
            Else
                Item.Name = MessageResolver(6329)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6367)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6372)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6372)
            Else
                Item.Name = MessageResolver(6372)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6385)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6390)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6399)
            Else
                Item.Name = MessageResolver(6390)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6412)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6417)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6434)
            Else
                Item.Name = MessageResolver(6417)
            End If
            aResult.Add(Item)

            ' Position 190 (ISO 6451) resolves Name 6456 on every path. After this Add, Count is
            ' 191.
            Item = New CountryItem With {.ISO = MessageResolver(6451)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6456)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6456)
            Else
                Item.Name = MessageResolver(6456)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6473)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6478)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6491)
            Else
                Item.Name = MessageResolver(6478)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6504)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6509)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6530)
            Else
                Item.Name = MessageResolver(6509)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6559)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6564)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6577)
            Else
                Item.Name = MessageResolver(6564)
            End If
            aResult.Add(Item)

            ' Position 194: ISO 6590, Name 6595, or 6616 for the MessageResolver(382) culture.
            Item = New CountryItem With {.ISO = MessageResolver(6590)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6595)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6616)
            Else
                Item.Name = MessageResolver(6595)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6629)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6634)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6651)
            Else
                Item.Name = MessageResolver(6634)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6668)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6673)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6690)
            Else
                Item.Name = MessageResolver(6673)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6707)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6712)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6721)
            Else
                Item.Name = MessageResolver(6712)
            End If
            aResult.Add(Item)

            ' Position 198: ISO 6734 and Name 6739 for all cultures.
            Item = New CountryItem With {.ISO = MessageResolver(6734)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6739)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6739)
            Else
                Item.Name = MessageResolver(6739)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6752)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6757)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6757)
            Else
                Item.Name = MessageResolver(6757)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6770)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6775)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6816)
            Else
                Item.Name = MessageResolver(6775)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6849)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6854)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6867)
            Else
                Item.Name = MessageResolver(6854)
            End If
            aResult.Add(Item)

            ' Position 202: ISO 6880, Name 6885, or 6894 for the 382 culture.
            Item = New CountryItem With {.ISO = MessageResolver(6880)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6885)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6894)
            Else
                Item.Name = MessageResolver(6885)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6907)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6912)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6929)
            Else
                Item.Name = MessageResolver(6912)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6942)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6947)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6947)
            Else
                Item.Name = MessageResolver(6947)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(6956)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(6961)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(6978)
            Else
                Item.Name = MessageResolver(6961)
            End If
            aResult.Add(Item)

            ' Position 206: ISO 6999, Name 7004 by default, 7017 for the middle path.
            Item = New CountryItem With {.ISO = MessageResolver(6999)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7004)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7017)
            Else
                Item.Name = MessageResolver(7004)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7030)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7035)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7035)
            Else
                Item.Name = MessageResolver(7035)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7048)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7053)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7053)
            Else
                Item.Name = MessageResolver(7053)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7062)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7067)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7067)
            Else
                Item.Name = MessageResolver(7067)
            End If
            aResult.Add(Item)

            ' Position 210: ISO 7080, Name 7085 whichever branch runs. After this Add, Count is
            ' 211.
            Item = New CountryItem With {.ISO = MessageResolver(7080)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7085)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7085)
            Else
                Item.Name = MessageResolver(7085)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7094)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7099)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7128)
            Else
                Item.Name = MessageResolver(7099)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7157)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7162)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7175)
            Else
                Item.Name = MessageResolver(7162)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7188)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7193)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7202)
            Else
                Item.Name = MessageResolver(7193)
            End If
            aResult.Add(Item)

            ' Position 214 (ISO 7215) gives Name 7220 for every culture.
            Item = New CountryItem With {.ISO = MessageResolver(7215)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7220)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7220)
            Else
                Item.Name = MessageResolver(7220)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7237)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7242)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7275)
            Else
                Item.Name = MessageResolver(7242)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7308)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7313)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7313)
            Else
                Item.Name = MessageResolver(7313)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7322)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7327)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7327)
            Else
                Item.Name = MessageResolver(7327)
            End If
            aResult.Add(Item)

            ' Position 218: ISO 7336 and Name 7341 on all three paths.
            Item = New CountryItem With {.ISO = MessageResolver(7336)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7341)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7341)
            Else
                Item.Name = MessageResolver(7341)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7354)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7359)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7388)
            Else
                Item.Name = MessageResolver(7359)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7429)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7434)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7455)
            Else
                Item.Name = MessageResolver(7434)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7476)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7481)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7530)
            Else
                Item.Name = MessageResolver(7481)
            End If
            aResult.Add(Item)

            ' Position 222: ISO 7607, Name 7612 for all cultures.
            Item = New CountryItem With {.ISO = MessageResolver(7607)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7612)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7612)
            Else
                Item.Name = MessageResolver(7612)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7625)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7630)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7647)
            Else
                Item.Name = MessageResolver(7630)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7664)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7669)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7669)
            Else
                Item.Name = MessageResolver(7669)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7682)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7687)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7712)
            Else
                Item.Name = MessageResolver(7687)
            End If
            aResult.Add(Item)

            ' Position 226: ISO 7729 and Name 7734 whichever branch runs.
            Item = New CountryItem With {.ISO = MessageResolver(7729)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7734)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7734)
            Else
                Item.Name = MessageResolver(7734)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7747)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7752)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7752)
            Else
                Item.Name = MessageResolver(7752)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7765)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7770)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7803)
            Else
                Item.Name = MessageResolver(7770)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7840)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7845)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7874)
            Else
                Item.Name = MessageResolver(7845)
            End If
            aResult.Add(Item)

            ' Position 230: ISO 7903, Name 7908, or 7945 for the MessageResolver(382) culture.
            Item = New CountryItem With {.ISO = MessageResolver(7903)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7908)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7945)
            Else
                Item.Name = MessageResolver(7908)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(7970)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(7975)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(7996)
            Else
                Item.Name = MessageResolver(7975)
            End If
            aResult.Add(Item)

            Item = New CountryItem With {.ISO = MessageResolver(8013)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(8018)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(8027)
            Else
                Item.Name = MessageResolver(8018)
            End If
            aResult.Add(Item)

            ' Position 233: ISO 8036, Name 8041 for every culture. This is the second-to-last
            ' block; the next block adds the entry at position 234.
            Item = New CountryItem With {.ISO = MessageResolver(8036)}
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(8041)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(8041)
            Else
                Item.Name = MessageResolver(8041)
            End If
            aResult.Add(Item)

            ' This is the last entry. A new country goes before the Return, placed where it should
            ' appear in the output, because block order is the only order the list has.
            Item = New CountryItem With {.ISO = MessageResolver(8050)}
            ' Position 234 trace: ISO 8050, with Name 8055 for the 360 and fallback paths and 8076
            ' for the culture matching MessageResolver(382).
            If Culture = MessageResolver(360) Then
                Item.Name = MessageResolver(8055)
            ElseIf Culture = MessageResolver(382) Then
                Item.Name = MessageResolver(8076)
            Else
                Item.Name = MessageResolver(8055)
            End If
            ' After this final Add, Count is 235 and Item refers to the same object as
            ' aResult(234). Item goes out of scope at Return, which leaves the list as the only
            ' holder of that reference.
            aResult.Add(Item)

            ' This line is reached only after the serial check above passes, so a returned list
            ' always has all 235 entries.
            Return aResult
        Else
            ' A mismatched serial raises a plain System.Exception whose message comes from
            ' MessageResolver(8101). No more specific exception type is used, so callers must
            ' catch Exception to handle this case. Nothing is returned on this path.
            Throw New System.Exception(MessageResolver(8101))
        End If
    End Function
#End Region
End Module
End Namespace
