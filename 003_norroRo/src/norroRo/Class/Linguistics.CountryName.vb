' Picks a result string for an Iso key and a culture, behind a gate that throws unless
' LinguisticsSerialNumber equals _fallbackCulture. CountryName first passes Culture through
' CultureNormalizer.Normalize. It then walks an ElseIf chain of 235 Iso keys, each obtained from
' MessageResolver by index. Inside the matching branch it tests Culture against two culture keys,
' MessageResolver(360) and MessageResolver(382). Every key, every result and the exception message
' is an index into MessageResolver, so the method holds no literal text. It keeps no state of its
' own beyond what MessageResolver, LinguisticsSerialNumber and _fallbackCulture supply. An Iso
' that matches no key yields MessageResolver(8110). A matched Iso whose normalized culture matches
' neither culture key yields Nothing.
Namespace norroRo.[Class]
Partial Public Module Linguistics

    ''' <summary>
    ''' Returns the string for one Iso and culture pair, or throws before any lookup when the gate
    ''' in the first statement fails. The chain is first match wins: the ElseIf conditions are
    ''' evaluated top to bottom, and the first Iso key equal to the argument decides the branch. A
    ''' key that resolved to the same string as an earlier key could never be reached. After the
    ''' gate there are exactly three outcomes: a branch result, MessageResolver(8110) for an
    ''' unmatched Iso, or Nothing for a matched Iso with an unrecognised culture.
    ''' </summary>
    Function CountryName(Iso As String, Culture As String) As String
        ' The gate runs before Culture is normalized and before Iso is examined. When
        ' LinguisticsSerialNumber and _fallbackCulture differ, no input of any kind reaches the
        ' table. Moving the normalization above this check would call CultureNormalizer.Normalize
        ' for calls that are going to throw anyway.
        If LinguisticsSerialNumber <> _fallbackCulture Then
            ' A plain Exception is raised rather than a more specific type, so a caller that wants
            ' to tell this failure apart from others has to catch Exception. The message text is
            ' whatever MessageResolver returns for index 8101.
            Throw New Exception(MessageResolver(8101))
        End If

        ' Culture is a ByVal parameter, so this reassignment changes only the local copy and
        ' leaves the caller's variable as it was. Only Culture is normalized. Iso is compared
        ' exactly as passed, so an Iso that differs from a key only in case or padding will not
        ' match, unless the project's Option Compare setting makes the comparison ignore case.
        ' Every culture test below reads the normalized value, which is why this step must stay
        ' ahead of the chain.
        Culture = CultureNormalizer.Normalize(Culture)

        ' This is the first of the 235 Iso keys. Each ElseIf calls MessageResolver again to get
        ' its key, so the cost of a call grows with the position of the matching key. An Iso
        ' matching this key costs one key resolution, one matching the last key costs 235, and an
        ' Iso matching nothing costs all 235 before it reaches the Else.
        If Iso = MessageResolver(355) Then
            ' Every branch repeats the same two culture tests, MessageResolver(360) first and
            ' MessageResolver(382) second, and re-resolves both strings each time. The method
            ' relies on MessageResolver returning the same string for the same index on every
            ' call. Otherwise a culture could match in one branch and fail in another.
            If Culture = MessageResolver(360) Then
                ' Both culture keys lead to MessageResolver(365) for this Iso. Here the culture
                ' only decides between this result and Nothing. A culture that matches neither key
                ' falls past both tests to the Return Nothing at the end of the function.
                Return MessageResolver(365)
            End If
            ' This second test is reached only when the first failed, because a match on
            ' MessageResolver(360) returns at once. The two culture tests therefore never both
            ' succeed within one call.
            If Culture = MessageResolver(382) Then
                Return MessageResolver(365)
            End If
        ElseIf Iso = MessageResolver(387) Then
            ' Unlike the first branch, this Iso has two distinct results. With Culture normalized
            ' to MessageResolver(360) the call returns MessageResolver(392), and with
            ' MessageResolver(382) it returns MessageResolver(405). Result indices are written out
            ' per branch, not computed from the key index, so changing an entry means editing the
            ' Return lines themselves.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(392)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(405)
            End If
        ElseIf Iso = MessageResolver(418) Then
            ' Trace for an Iso equal to MessageResolver(418): the MessageResolver(355) test fails,
            ' then the MessageResolver(387) test fails, and this key matches as the third
            ' comparison. Culture then selects MessageResolver(423) or MessageResolver(436).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(423)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(436)
            End If
        ElseIf Iso = MessageResolver(449) Then
            ' Culture MessageResolver(360) returns MessageResolver(454) and culture
            ' MessageResolver(382) returns MessageResolver(475). Any other normalized culture
            ' leaves this branch with no Return executed, so control drops out of the whole If
            ' block to the final Return Nothing.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(454)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(475)
            End If
        ElseIf Iso = MessageResolver(500) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(505)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(505)
            End If
        ElseIf Iso = MessageResolver(518) Then
            ' MessageResolver(518) yields MessageResolver(523) under both culture keys. The two
            ' Return lines are independent, so if the two cultures ever need different text, only
            ' the second line needs a new index.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(523)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(523)
            End If
        ElseIf Iso = MessageResolver(536) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(541)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(558)
            End If
        ElseIf Iso = MessageResolver(571) Then
            ' Trace: an Iso equal to MessageResolver(571) is the eighth key tested, so eight key
            ' resolutions happen before the culture test. Culture MessageResolver(360) then
            ' returns MessageResolver(576), and culture MessageResolver(382) returns
            ' MessageResolver(605).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(576)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(605)
            End If
        ElseIf Iso = MessageResolver(634) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(639)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(652)
            End If
        ElseIf Iso = MessageResolver(669) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(674)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(687)
            End If
        ElseIf Iso = MessageResolver(700) Then
            ' For MessageResolver(700) both culture keys return MessageResolver(705). This Iso
            ' never gives a culture-dependent string, only MessageResolver(705) or Nothing.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(705)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(705)
            End If
        ElseIf Iso = MessageResolver(714) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(719)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(732)
            End If
        ElseIf Iso = MessageResolver(749) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(754)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(767)
            End If
        ElseIf Iso = MessageResolver(784) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(789)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(806)
            End If
        ElseIf Iso = MessageResolver(827) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(832)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(832)
            End If
        ElseIf Iso = MessageResolver(845) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(850)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(850)
            End If
        ElseIf Iso = MessageResolver(863) Then
            ' The seventeenth key. An Iso equal to MessageResolver(863) resolves seventeen keys,
            ' then at most two culture keys, before returning MessageResolver(868) or
            ' MessageResolver(885). That is up to nineteen MessageResolver calls in addition to
            ' the one behind the gate's message path, which is not taken on success.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(868)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(885)
            End If
        ElseIf Iso = MessageResolver(902) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(907)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(907)
            End If
        ElseIf Iso = MessageResolver(920) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(925)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(925)
            End If
        ElseIf Iso = MessageResolver(938) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(943)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(956)
            End If
        ElseIf Iso = MessageResolver(969) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(974)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(974)
            End If
        ElseIf Iso = MessageResolver(983) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(988)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(988)
            End If
        ElseIf Iso = MessageResolver(997) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1002)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1002)
            End If
        ElseIf Iso = MessageResolver(1015) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1020)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1020)
            End If
        ElseIf Iso = MessageResolver(1029) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1034)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1047)
            End If
        ElseIf Iso = MessageResolver(1060) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1065)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1065)
            End If
        ElseIf Iso = MessageResolver(1078) Then
            ' Trace: with Iso equal to MessageResolver(1078), the twenty-seventh key, and Culture
            ' normalized to MessageResolver(382), the first culture test fails and the second
            ' returns MessageResolver(1108). The same Iso with MessageResolver(360) returns
            ' MessageResolver(1083).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1083)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1108)
            End If
        ElseIf Iso = MessageResolver(1137) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1142)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1155)
            End If
        ElseIf Iso = MessageResolver(1168) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1173)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1194)
            End If
        ElseIf Iso = MessageResolver(1211) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1216)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1225)
            End If
        ElseIf Iso = MessageResolver(1238) Then
            ' MessageResolver(1238) splits by culture into MessageResolver(1243) and
            ' MessageResolver(1284). The gap between the two result indices varies from branch to
            ' branch, so nothing here can be derived by arithmetic on neighbouring indices. Each
            ' index must be read from its own Return line.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1243)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1284)
            End If
        ElseIf Iso = MessageResolver(1341) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1346)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1346)
            End If
        ElseIf Iso = MessageResolver(1371) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1376)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1389)
            End If
        ElseIf Iso = MessageResolver(1402) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1407)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1407)
            End If
        ElseIf Iso = MessageResolver(1424) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1429)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1429)
            End If
        ElseIf Iso = MessageResolver(1442) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1447)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1460)
            End If
        ElseIf Iso = MessageResolver(1477) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1482)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1495)
            End If
        ElseIf Iso = MessageResolver(1508) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1513)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1522)
            End If
        ElseIf Iso = MessageResolver(1531) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1536)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1553)
            End If
        ElseIf Iso = MessageResolver(1566) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1571)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1592)
            End If
        ElseIf Iso = MessageResolver(1609) Then
            ' The forty-first key. MessageResolver(1609) returns MessageResolver(1614) for culture
            ' MessageResolver(360) and MessageResolver(1647) for culture MessageResolver(382).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1614)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1647)
            End If
        ElseIf Iso = MessageResolver(1688) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1693)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1702)
            End If
        ElseIf Iso = MessageResolver(1711) Then
            ' MessageResolver(1711) gives MessageResolver(1716) for both recognised cultures. As
            ' in every branch, no third culture is handled, so any other culture ends in Nothing
            ' rather than in either of these strings.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1716)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1716)
            End If
        ElseIf Iso = MessageResolver(1725) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1730)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1730)
            End If
        ElseIf Iso = MessageResolver(1739) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1744)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1769)
            End If
        ElseIf Iso = MessageResolver(1790) Then
            ' The forty-sixth key. Culture MessageResolver(360) returns MessageResolver(1795), and
            ' culture MessageResolver(382) returns MessageResolver(1828).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1795)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1828)
            End If
        ElseIf Iso = MessageResolver(1865) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1870)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1883)
            End If
        ElseIf Iso = MessageResolver(1896) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1901)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1914)
            End If
        ElseIf Iso = MessageResolver(1927) Then
            ' The forty-ninth key, MessageResolver(1927), returns MessageResolver(1932) or
            ' MessageResolver(1941). The next branch returns these same two indices for a
            ' different key. Changing the text behind either index therefore changes the result
            ' for both keys.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1932)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1941)
            End If
        ElseIf Iso = MessageResolver(1950) Then
            ' The fiftieth key, MessageResolver(1950), shares its results with the branch above.
            ' Culture MessageResolver(360) gives MessageResolver(1932) and culture
            ' MessageResolver(382) gives MessageResolver(1941). The two keys are distinct
            ' branches, so a call with MessageResolver(1927) never reaches this test. To give this
            ' key its own text, point these Return lines at new indices rather than editing the
            ' shared ones.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1932)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1941)
            End If
        ElseIf Iso = MessageResolver(1955) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1960)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1960)
            End If
        ElseIf Iso = MessageResolver(1977) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(1982)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(1982)
            End If
        ElseIf Iso = MessageResolver(1999) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2004)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2017)
            End If
        ElseIf Iso = MessageResolver(2030) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2035)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2035)
            End If
        ElseIf Iso = MessageResolver(2048) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2053)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2062)
            End If
        ElseIf Iso = MessageResolver(2071) Then
            ' MessageResolver(2071) returns MessageResolver(2076) or MessageResolver(2097)
            ' depending on which culture key the normalized Culture equals.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2076)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2097)
            End If
        ElseIf Iso = MessageResolver(2126) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2131)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2144)
            End If
        ElseIf Iso = MessageResolver(2157) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2162)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2175)
            End If
        ElseIf Iso = MessageResolver(2188) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2193)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2193)
            End If
        ElseIf Iso = MessageResolver(2206) Then
            ' Culture MessageResolver(360) gives MessageResolver(2211), and culture
            ' MessageResolver(382) gives MessageResolver(2236).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2211)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2236)
            End If
        ElseIf Iso = MessageResolver(2269) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2274)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2291)
            End If
        ElseIf Iso = MessageResolver(2304) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2309)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2309)
            End If
        ElseIf Iso = MessageResolver(2322) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2327)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2336)
            End If
        ElseIf Iso = MessageResolver(2349) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2354)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2354)
            End If
        ElseIf Iso = MessageResolver(2371) Then
            ' For MessageResolver(2371), the two cultures produce MessageResolver(2376) and
            ' MessageResolver(2401) in that order.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2376)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2401)
            End If
        ElseIf Iso = MessageResolver(2426) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2431)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2431)
            End If
        ElseIf Iso = MessageResolver(2444) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2449)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2462)
            End If
        ElseIf Iso = MessageResolver(2475) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2480)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2493)
            End If
        ElseIf Iso = MessageResolver(2510) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2515)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2540)
            End If
        ElseIf Iso = MessageResolver(2561) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2566)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2587)
            End If
        ElseIf Iso = MessageResolver(2608) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2613)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2622)
            End If
        ElseIf Iso = MessageResolver(2635) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2640)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2653)
            End If
        ElseIf Iso = MessageResolver(2666) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2671)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2680)
            End If
        ElseIf Iso = MessageResolver(2697) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2702)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2723)
            End If
        ElseIf Iso = MessageResolver(2752) Then
            ' The seventy-fifth key. Reaching it costs seventy-five key resolutions. It returns
            ' MessageResolver(2757) for culture MessageResolver(360) and MessageResolver(2794) for
            ' culture MessageResolver(382).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2757)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2794)
            End If
        ElseIf Iso = MessageResolver(2835) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2840)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2849)
            End If
        ElseIf Iso = MessageResolver(2858) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2863)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2863)
            End If
        ElseIf Iso = MessageResolver(2872) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2877)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2877)
            End If
        ElseIf Iso = MessageResolver(382) Then
            ' Index 382 plays two roles in this method: it is one of the two culture keys and also
            ' this seventy-ninth Iso key. Trace: Iso equal to MessageResolver(382) with Culture
            ' normalized to MessageResolver(360) returns MessageResolver(2890). With Culture
            ' normalized to MessageResolver(382), the next test returns MessageResolver(2903).
            ' Changing the text behind index 382 would alter both the culture test in every branch
            ' and which Iso reaches this branch.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2890)
            End If
            ' Here Iso and Culture are compared against the same resolved string. This result is
            ' returned only when both arguments end up equal to MessageResolver(382), Iso as
            ' passed and Culture after normalization.
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2903)
            End If
        ElseIf Iso = MessageResolver(2920) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2925)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2925)
            End If
        ElseIf Iso = MessageResolver(2934) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2939)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2939)
            End If
        ElseIf Iso = MessageResolver(2952) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2957)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(2966)
            End If
        ElseIf Iso = MessageResolver(2983) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(2988)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3001)
            End If
        ElseIf Iso = MessageResolver(3014) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3019)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3019)
            End If
        ElseIf Iso = MessageResolver(3032) Then
            ' MessageResolver(3032) returns MessageResolver(3037) or MessageResolver(3066).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3037)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3066)
            End If
        ElseIf Iso = MessageResolver(3103) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3108)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3108)
            End If
        ElseIf Iso = MessageResolver(3125) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3130)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3130)
            End If
        ElseIf Iso = MessageResolver(3143) Then
            ' MessageResolver(3143) yields MessageResolver(3148) under either culture key.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3148)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3148)
            End If
        ElseIf Iso = MessageResolver(3161) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3166)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3166)
            End If
        ElseIf Iso = MessageResolver(3175) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3180)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3201)
            End If
        ElseIf Iso = MessageResolver(3222) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3227)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3227)
            End If
        ElseIf Iso = MessageResolver(3236) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3241)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3241)
            End If
        ElseIf Iso = MessageResolver(3250) Then
            ' Culture MessageResolver(360) returns MessageResolver(3255), and culture
            ' MessageResolver(382) returns MessageResolver(3292).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3255)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3292)
            End If
        ElseIf Iso = MessageResolver(3329) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3334)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3334)
            End If
        ElseIf Iso = MessageResolver(3347) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3352)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3365)
            End If
        ElseIf Iso = MessageResolver(3378) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3383)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3396)
            End If
        ElseIf Iso = MessageResolver(3405) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3410)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3423)
            End If
        ElseIf Iso = MessageResolver(3432) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3437)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3446)
            End If
        ElseIf Iso = MessageResolver(3455) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3460)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3473)
            End If
        ElseIf Iso = MessageResolver(3490) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3495)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3504)
            End If
        ElseIf Iso = MessageResolver(3513) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3518)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3531)
            End If
        ElseIf Iso = MessageResolver(3540) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3545)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3545)
            End If
        ElseIf Iso = MessageResolver(3554) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3559)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3568)
            End If
        ElseIf Iso = MessageResolver(3581) Then
            ' The hundred-and-fourth key. An Iso equal to MessageResolver(3581) costs a hundred
            ' and four key resolutions before returning MessageResolver(3586) or
            ' MessageResolver(3631). Frequently requested keys placed this deep pay that cost on
            ' every call, because nothing here caches a lookup.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3586)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3631)
            End If
        ElseIf Iso = MessageResolver(3680) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3685)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3698)
            End If
        ElseIf Iso = MessageResolver(3711) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3716)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3716)
            End If
        ElseIf Iso = MessageResolver(3725) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3730)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3730)
            End If
        ElseIf Iso = MessageResolver(3739) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3744)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3753)
            End If
        ElseIf Iso = MessageResolver(3766) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3771)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3788)
            End If
        ElseIf Iso = MessageResolver(3805) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3810)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3819)
            End If
        ElseIf Iso = MessageResolver(3828) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3833)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3833)
            End If
        ElseIf Iso = MessageResolver(3846) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3851)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3851)
            End If
        ElseIf Iso = MessageResolver(3860) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3865)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3882)
            End If
        ElseIf Iso = MessageResolver(3899) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3904)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3904)
            End If
        ElseIf Iso = MessageResolver(3913) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3918)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3927)
            End If
        ElseIf Iso = MessageResolver(3940) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3945)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3958)
            End If
        ElseIf Iso = MessageResolver(3971) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3976)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3976)
            End If
        ElseIf Iso = MessageResolver(3989) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(3994)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(3994)
            End If
        ElseIf Iso = MessageResolver(4007) Then
            ' MessageResolver(4007) returns MessageResolver(4012) for both recognised cultures.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4012)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4012)
            End If
        ElseIf Iso = MessageResolver(4045) Then
            ' MessageResolver(4045) returns MessageResolver(4050) for both recognised cultures. It
            ' is the second consecutive branch where culture only chooses between a result and
            ' Nothing.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4050)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4050)
            End If
        ElseIf Iso = MessageResolver(4071) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4076)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4089)
            End If
        ElseIf Iso = MessageResolver(4102) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4107)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4124)
            End If
        ElseIf Iso = MessageResolver(4137) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4142)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4142)
            End If
        ElseIf Iso = MessageResolver(4151) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4156)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4169)
            End If
        ElseIf Iso = MessageResolver(4186) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4191)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4208)
            End If
        ElseIf Iso = MessageResolver(4225) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4230)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4230)
            End If
        ElseIf Iso = MessageResolver(4239) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4244)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4244)
            End If
        ElseIf Iso = MessageResolver(4257) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4262)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4275)
            End If
        ElseIf Iso = MessageResolver(4288) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4293)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4293)
            End If
        ElseIf Iso = MessageResolver(4302) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4307)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4307)
            End If
        ElseIf Iso = MessageResolver(4316) Then
            ' MessageResolver(4316) returns MessageResolver(4321) for culture MessageResolver(360)
            ' and MessageResolver(4346) for culture MessageResolver(382).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4321)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4346)
            End If
        ElseIf Iso = MessageResolver(4367) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4372)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4372)
            End If
        ElseIf Iso = MessageResolver(4389) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4394)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4411)
            End If
        ElseIf Iso = MessageResolver(4428) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4433)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4433)
            End If
        ElseIf Iso = MessageResolver(4446) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4451)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4451)
            End If
        ElseIf Iso = MessageResolver(4464) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4469)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4478)
            End If
        ElseIf Iso = MessageResolver(4487) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4492)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4509)
            End If
        ElseIf Iso = MessageResolver(4526) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4531)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4544)
            End If
        ElseIf Iso = MessageResolver(4553) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4558)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4558)
            End If
        ElseIf Iso = MessageResolver(4567) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4572)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4585)
            End If
        ElseIf Iso = MessageResolver(4598) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4603)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4603)
            End If
        ElseIf Iso = MessageResolver(4620) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4625)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4625)
            End If
        ElseIf Iso = MessageResolver(4642) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4647)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4660)
            End If
        ElseIf Iso = MessageResolver(4673) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4678)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4695)
            End If
        ElseIf Iso = MessageResolver(4708) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4713)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4713)
            End If
        ElseIf Iso = MessageResolver(4726) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4731)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4731)
            End If
        ElseIf Iso = MessageResolver(4744) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4749)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4749)
            End If
        ElseIf Iso = MessageResolver(4758) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4763)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4763)
            End If
        ElseIf Iso = MessageResolver(4772) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4777)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4794)
            End If
        ElseIf Iso = MessageResolver(4811) Then
            ' Trace: Iso MessageResolver(4811) with Culture normalized to MessageResolver(382)
            ' returns MessageResolver(4845). With MessageResolver(360) it returns
            ' MessageResolver(4816).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4816)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4845)
            End If
        ElseIf Iso = MessageResolver(4882) Then
            ' MessageResolver(4882) splits into MessageResolver(4887) and MessageResolver(4920).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4887)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4920)
            End If
        ElseIf Iso = MessageResolver(4961) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(4966)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(4983)
            End If
        ElseIf Iso = MessageResolver(5000) Then
            ' MessageResolver(5000) yields MessageResolver(5005) for both cultures.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5005)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5005)
            End If
        ElseIf Iso = MessageResolver(5018) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5023)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5023)
            End If
        ElseIf Iso = MessageResolver(5032) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5037)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5037)
            End If
        ElseIf Iso = MessageResolver(5050) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5055)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5055)
            End If
        ElseIf Iso = MessageResolver(5064) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5069)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5090)
            End If
        ElseIf Iso = MessageResolver(5111) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5116)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5149)
            End If
        ElseIf Iso = MessageResolver(5178) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5183)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5192)
            End If
        ElseIf Iso = MessageResolver(5205) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5210)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5210)
            End If
        ElseIf Iso = MessageResolver(5219) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5224)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5224)
            End If
        ElseIf Iso = MessageResolver(5237) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5242)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5242)
            End If
        ElseIf Iso = MessageResolver(5251) Then
            ' Culture MessageResolver(360) gives MessageResolver(5256), and culture
            ' MessageResolver(382) gives MessageResolver(5285).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5256)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5285)
            End If
        ElseIf Iso = MessageResolver(5314) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5319)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5319)
            End If
        ElseIf Iso = MessageResolver(5328) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5333)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5358)
            End If
        ElseIf Iso = MessageResolver(5379) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5384)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5384)
            End If
        ElseIf Iso = MessageResolver(5397) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5402)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5402)
            End If
        ElseIf Iso = MessageResolver(5411) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5416)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5433)
            End If
        ElseIf Iso = MessageResolver(5450) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5455)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5476)
            End If
        ElseIf Iso = MessageResolver(5489) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5494)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5503)
            End If
        ElseIf Iso = MessageResolver(5512) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5517)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5542)
            End If
        ElseIf Iso = MessageResolver(5579) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5584)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5584)
            End If
        ElseIf Iso = MessageResolver(5597) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5602)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5602)
            End If
        ElseIf Iso = MessageResolver(5619) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5624)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5633)
            End If
        ElseIf Iso = MessageResolver(5642) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5647)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5672)
            End If
        ElseIf Iso = MessageResolver(5705) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5710)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5723)
            End If
        ElseIf Iso = MessageResolver(5736) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5741)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5766)
            End If
        ElseIf Iso = MessageResolver(5795) Then
            ' The hundred-and-seventy-eighth key. MessageResolver(5795) returns
            ' MessageResolver(5800) or MessageResolver(5845) after a hundred and seventy-eight key
            ' resolutions.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5800)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5845)
            End If
        ElseIf Iso = MessageResolver(5906) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5911)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5928)
            End If
        ElseIf Iso = MessageResolver(5945) Then
            ' MessageResolver(5945) returns MessageResolver(5950) or MessageResolver(5991).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(5950)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(5991)
            End If
        ElseIf Iso = MessageResolver(6020) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6025)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6042)
            End If
        ElseIf Iso = MessageResolver(6055) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6060)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6097)
            End If
        ElseIf Iso = MessageResolver(6130) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6135)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6168)
            End If
        ElseIf Iso = MessageResolver(6201) Then
            ' Culture MessageResolver(360) returns MessageResolver(6206), and culture
            ' MessageResolver(382) returns MessageResolver(6247).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6206)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6247)
            End If
        ElseIf Iso = MessageResolver(6288) Then
            ' MessageResolver(6288) returns MessageResolver(6293) for both cultures.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6293)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6293)
            End If
        ElseIf Iso = MessageResolver(6302) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6307)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6307)
            End If
        ElseIf Iso = MessageResolver(6324) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6329)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6346)
            End If
        ElseIf Iso = MessageResolver(6367) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6372)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6372)
            End If
        ElseIf Iso = MessageResolver(6385) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6390)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6399)
            End If
        ElseIf Iso = MessageResolver(6412) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6417)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6434)
            End If
        ElseIf Iso = MessageResolver(6451) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6456)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6456)
            End If
        ElseIf Iso = MessageResolver(6473) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6478)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6491)
            End If
        ElseIf Iso = MessageResolver(6504) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6509)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6530)
            End If
        ElseIf Iso = MessageResolver(6559) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6564)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6577)
            End If
        ElseIf Iso = MessageResolver(6590) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6595)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6616)
            End If
        ElseIf Iso = MessageResolver(6629) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6634)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6651)
            End If
        ElseIf Iso = MessageResolver(6668) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6673)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6690)
            End If
        ElseIf Iso = MessageResolver(6707) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6712)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6721)
            End If
        ElseIf Iso = MessageResolver(6734) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6739)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6739)
            End If
        ElseIf Iso = MessageResolver(6752) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6757)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6757)
            End If
        ElseIf Iso = MessageResolver(6770) Then
            ' MessageResolver(6770) returns MessageResolver(6775) or MessageResolver(6816).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6775)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6816)
            End If
        ElseIf Iso = MessageResolver(6849) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6854)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6867)
            End If
        ElseIf Iso = MessageResolver(6880) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6885)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6894)
            End If
        ElseIf Iso = MessageResolver(6907) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6912)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6929)
            End If
        ElseIf Iso = MessageResolver(6942) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6947)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6947)
            End If
        ElseIf Iso = MessageResolver(6956) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(6961)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(6978)
            End If
        ElseIf Iso = MessageResolver(6999) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7004)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7017)
            End If
        ElseIf Iso = MessageResolver(7030) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7035)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7035)
            End If
        ElseIf Iso = MessageResolver(7048) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7053)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7053)
            End If
        ElseIf Iso = MessageResolver(7062) Then
            ' MessageResolver(7062) returns MessageResolver(7067) for both recognised cultures.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7067)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7067)
            End If
        ElseIf Iso = MessageResolver(7080) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7085)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7085)
            End If
        ElseIf Iso = MessageResolver(7094) Then
            ' Culture MessageResolver(360) returns MessageResolver(7099), and culture
            ' MessageResolver(382) returns MessageResolver(7128).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7099)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7128)
            End If
        ElseIf Iso = MessageResolver(7157) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7162)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7175)
            End If
        ElseIf Iso = MessageResolver(7188) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7193)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7202)
            End If
        ElseIf Iso = MessageResolver(7215) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7220)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7220)
            End If
        ElseIf Iso = MessageResolver(7237) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7242)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7275)
            End If
        ElseIf Iso = MessageResolver(7308) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7313)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7313)
            End If
        ElseIf Iso = MessageResolver(7322) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7327)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7327)
            End If
        ElseIf Iso = MessageResolver(7336) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7341)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7341)
            End If
        ElseIf Iso = MessageResolver(7354) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7359)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7388)
            End If
        ElseIf Iso = MessageResolver(7429) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7434)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7455)
            End If
        ElseIf Iso = MessageResolver(7476) Then
            ' The two hundred and twenty-second key. MessageResolver(7476) returns
            ' MessageResolver(7481) or MessageResolver(7530).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7481)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7530)
            End If
        ElseIf Iso = MessageResolver(7607) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7612)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7612)
            End If
        ElseIf Iso = MessageResolver(7625) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7630)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7647)
            End If
        ElseIf Iso = MessageResolver(7664) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7669)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7669)
            End If
        ElseIf Iso = MessageResolver(7682) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7687)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7712)
            End If
        ElseIf Iso = MessageResolver(7729) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7734)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7734)
            End If
        ElseIf Iso = MessageResolver(7747) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7752)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7752)
            End If
        ElseIf Iso = MessageResolver(7765) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7770)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7803)
            End If
        ElseIf Iso = MessageResolver(7840) Then
            ' MessageResolver(7840) returns MessageResolver(7845) or MessageResolver(7874).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7845)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7874)
            End If
        ElseIf Iso = MessageResolver(7903) Then
            ' MessageResolver(7903) returns MessageResolver(7908) or MessageResolver(7945).
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7908)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7945)
            End If
        ElseIf Iso = MessageResolver(7970) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(7975)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(7996)
            End If
        ElseIf Iso = MessageResolver(8013) Then
            If Culture = MessageResolver(360) Then
                Return MessageResolver(8018)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(8027)
            End If
        ElseIf Iso = MessageResolver(8036) Then
            ' The two hundred and thirty-fourth key. MessageResolver(8036) returns
            ' MessageResolver(8041) for both cultures.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(8041)
            End If
            If Culture = MessageResolver(382) Then
                Return MessageResolver(8041)
            End If
        ElseIf Iso = MessageResolver(8050) Then
            ' The last of the 235 keys. An Iso equal to MessageResolver(8050) resolves every key
            ' in the chain before matching, which is the most expensive successful lookup. A new
            ' key added after this branch must go before the Else. A key placed after the Else
            ' would be a syntax error, and a key equal to an existing one placed anywhere after
            ' that one would be unreachable.
            If Culture = MessageResolver(360) Then
                Return MessageResolver(8055)
            End If
            ' Culture MessageResolver(382) returns MessageResolver(8076) for the last key. With
            ' culture MessageResolver(360), the test above has already returned
            ' MessageResolver(8055).
            If Culture = MessageResolver(382) Then
                Return MessageResolver(8076)
            End If
        Else
            ' This is the only path for an Iso matching none of the 235 keys, and it ignores
            ' Culture entirely. Even an unrecognised culture gets MessageResolver(8110) here
            ' rather than Nothing. So callers see a string for an unknown Iso but Nothing for a
            ' known Iso with an unknown culture, and must handle both outcomes.
            Return MessageResolver(8110)
        End If

        ' This is reached only when Iso matched one of the 235 keys but the normalized Culture
        ' equalled neither MessageResolver(360) nor MessageResolver(382). The Else above returns
        ' for every unmatched Iso, and every successful culture test returns inside its branch.
        ' Callers that use the result without checking for Nothing will fail on such a pair.
        Return Nothing
    End Function

End Module
End Namespace
