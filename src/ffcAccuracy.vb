''' <summary>
''' Lists the food names offered for melee and ranged accuracy, and turns a chosen name plus a
''' current accuracy into the food's effect text and the resulting accuracy. BuildAccuracyFood fills
''' the two shared arrays; until it runs, every slot is Nothing. The two Apply functions never read
''' those arrays. They match the same names again in their own Select Case blocks, so a name added
''' to a list also needs a matching Case, or it yields "Name Not Found!". CalculateHitRate then
''' turns an accuracy figure, the level gap and the target's evasion into a hit percentage held
''' between 20 and 95.
''' </summary>
Module ffcAccuracy
    ''' <summary>
    ''' Upper bound 37 gives 38 slots, exactly the number of names BuildMeleeAccuracyFood writes;
    ''' adding a name means raising this bound as well, or the extra write throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Friend MeleeAccuracyFood(37) As String
    ''' <summary>
    ''' Upper bound 56 gives 57 slots, matching the 57 names BuildRangedAccuracyFood writes, with
    ''' "No Food" at index 0 as in the melee list.
    ''' </summary>
    Friend RangedAccuracyFood(56) As String


#Region "Food Effects"
    ''' <summary>
    ''' Fills both lists; run it before anything reads MeleeAccuracyFood or RangedAccuracyFood.
    ''' Calling it again rewrites the same slots with the same names, so repeat calls leave the
    ''' arrays as they were.
    ''' </summary>
    Friend Sub BuildAccuracyFood()
        BuildMeleeAccuracyFood()
        BuildRangedAccuracyFood()
    End Sub

    ''' <summary>
    ''' Writes names in list order, each at the index held by foodCount, then advances the counter;
    ''' the final write does not advance it, so the counter ends at 37, the array's upper bound.
    ''' </summary>
    Private Sub BuildMeleeAccuracyFood()
        ' Declared as Object, so the counter holds a boxed Integer, and each += and each array
        ' index that uses it is resolved at run time rather than at compile time.
        Dim foodCount As Object = 0
        ' "No Food" sits at index 0 in both lists and has its own Case in each Apply function,
        ' which leaves the accuracy unchanged and the effect text empty.
        MeleeAccuracyFood(foodCount) = "No Food" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Ambrosia" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Black Curry" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Boiled Tuna Head" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Bream Risotto" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Bream Sushi" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Bream Sushi +1" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Carp Sushi" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Crab Sushi" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Crab Sushi +1" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Dorado Sushi" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Dorado Sushi +1" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Eyeball Soup" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Fatty Tuna Sushi" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Hedgehog Pie" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Ikra Gunkan" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Ikra Gunkan +1" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Jack-o'-Lantern" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Marinara Pizza" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Marinara Pizza +1" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Optical Soup" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Porcupine Pie" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Rice Dumpling" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Sea Bass Croute" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Sea Spray Risotto" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Seafood Stewpot" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Sole Sushi" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Sole Sushi +1" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Sopa Pez Blanco" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Squid Sushi" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Squid Sushi +1" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Tentacle Sushi" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Tentacle Sushi +1" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Tuna Sushi" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Urchin Sushi" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Urchin Sushi +1" : foodCount += 1
        MeleeAccuracyFood(foodCount) = "Whitefish Stew" : foodCount += 1
        ' No increment after the final name; the 38th name lands at index 37, the last slot.
        MeleeAccuracyFood(foodCount) = "Yahata Sushi"
    End Sub

    ''' <summary>
    ''' Same pattern as the melee list, over 57 names ending at index 56. Several names also appear
    ''' in the melee list but map to different effects in ApplyRangedFoodBonus.
    ''' </summary>
    Private Sub BuildRangedAccuracyFood()
        Dim foodCount As Object = 0
        RangedAccuracyFood(foodCount) = "No Food" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Bass Meuniere" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Bass Meuniere +1" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Batagreen Sautee" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Bataquiche" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Bataquiche +1" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Beaugreen Sautee" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Black Curry" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Bream Sushi" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Bream Sushi +1" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Dorado Sushi" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Dorado Sushi +1" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Emerald Quiche" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Emerald Soup" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Eyeball Soup" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Fatty Tuna Sushi" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Flounder Meuniere" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Flounder Meuniere +1" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Green Curry" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Green Quiche" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Herb Quus" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Ikra Gunkan" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Ikra Gunkan +1" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Ilm-long Sub" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Jack-o'-Soup" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Medicinal Gruel" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Medicinal Quus" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Monastic Sautee" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Optical Soup" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Pea Soup" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Pumpkin Soup" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Salmon Croute" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Salmon Meuniere" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Salmon Meuniere +1" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Salmon Sub" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Sea Bass Croute" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Sole Sushi" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Sole Sushi +1" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Sopa Pez Blanco" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Squid Sushi" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Squid Sushi +1" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Sunset Soup" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Tentacle Sushi" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Tentacle Sushi +1" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Timbre Timbers Salad" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Timbre Timbers Taco" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Tomato Soup" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Tuna Sushi" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Urchin Sushi" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Urchin Sushi +1" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Vegan Sautee" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Vegetable Broth" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Vegetable Gruel" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Vegetable Soup" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Whitefish Stew" : foodCount += 1
        RangedAccuracyFood(foodCount) = "Windurst Salad" : foodCount += 1
        ' Index 56, the array's last slot.
        RangedAccuracyFood(foodCount) = "Windurst Taco"
    End Sub

    ''' <summary>
    ''' Returns a string array: slot 0 holds the effect text for the food, slot 1 the new accuracy
    ''' written with the invariant culture. Cases that grant Dexterity convert it to accuracy and
    ''' add it before a flat or percentage bonus, so a percentage also scales the Dexterity share.
    ''' An unknown name returns "Name Not Found!" with the accuracy unchanged.
    ''' </summary>
    Friend Function ApplyMeleeFoodBonus(currentAccuracy As Single, foodName As String, twoHander As Boolean) As String()
        Dim dexterity As Double
        ' Three slots; this function writes slot 0 (text) and slot 1 (accuracy).
        Dim foodOutput(2) As String
        ' Widened from Single to Double here, so the melee arithmetic runs at double precision,
        ' while the ranged function keeps Single.
        Dim foodBonus As Double = currentAccuracy

        ' Each point of Dexterity is worth 1 / (4/3) = 0.75 accuracy; for example, Dexterity +6
        ' adds 6 / (4/3) = 4.5.
        dexterity = 4 / 3

        ' Names are matched as whole strings against the Case labels, which mirror the entries of
        ' MeleeAccuracyFood one for one.
        Select Case foodName
            Case "No Food"
                foodOutput(0) = ""
            Case "Ambrosia"
                foodOutput(0) = "Accuracy +7" & vbNewLine _
                               & "Dexterity +7"
                ' Flat foods add the converted Dexterity plus the flat accuracy: from 300,
                ' Ambrosia gives 300 + 5.25 + 7 = 312.25.
                foodBonus = foodBonus + 7 / dexterity + 7
            Case "Black Curry"
                foodOutput(0) = "Accuracy +5" & vbNewLine _
                               & "Dexterity +2"
                foodBonus = foodBonus + 2 / dexterity + 5
            Case "Boiled Tuna Head"
                foodOutput(0) = "Accuracy +5" & vbNewLine _
                               & "Dexterity +3"
                foodBonus = foodBonus + 3 / dexterity + 5
            Case "Bream Risotto"
                foodOutput(0) = "Accuracy +6%" & vbNewLine _
                               & "(Cap: 15)" & vbNewLine _
                               & "Dexterity +6"
                ' Capped percentage foods compare the percentage gain alone, taken on accuracy
                ' plus converted Dexterity, with the cap. From 300: (300 + 4.5) × 0.06 = 18.27 >
                ' 15, so the result is 304.5 + 15 = 319.5. From 200: 204.5 × 0.06 = 12.27, so the
                ' result is 204.5 × 1.06 = 216.77. The cap takes over once accuracy plus the
                ' Dexterity share exceeds 15 / 0.06 = 250.
                If ((foodBonus + 6 / dexterity) * 0.06) > 15 Then
                    foodBonus = foodBonus + 6 / dexterity + 15
                Else
                    foodBonus = (foodBonus + 6 / dexterity) * 1.06
                End If
            Case "Bream Sushi"
                foodOutput(0) = "Accuracy +16%" & vbNewLine _
                               & "Dexterity +6"
                ' Uncapped percentage: the Dexterity share is added first and the whole is then
                ' multiplied, so from 300 Bream Sushi gives (300 + 4.5) × 1.16 = 353.22.
                foodBonus = (foodBonus + 6 / dexterity) * 1.16
            Case "Bream Sushi +1"
                foodOutput(0) = "Accuracy +17%" & vbNewLine _
                               & "Dexterity +6"
                foodBonus = (foodBonus + 6 / dexterity) * 1.17
            Case "Carp Sushi"
                foodOutput(0) = "Accuracy +10%" & vbNewLine _
                               & "Dexterity +1"
                foodBonus = (foodBonus + 1 / dexterity) * 1.1
            Case "Crab Sushi"
                foodOutput(0) = "Accuracy +13%"
                ' No Dexterity term, so only the current accuracy is scaled.
                foodBonus *= 1.13
            Case "Crab Sushi +1"
                foodOutput(0) = "Accuracy +14%"
                foodBonus *= 1.14
            Case "Dorado Sushi"
                foodOutput(0) = "Accuracy +15%" & vbNewLine _
                               & "Dexterity +5"
                foodBonus = (foodBonus + 5 / dexterity) * 1.15
            Case "Dorado Sushi +1"
                foodOutput(0) = "Accuracy +16%" & vbNewLine _
                               & "Dexterity +5"
                foodBonus = (foodBonus + 5 / dexterity) * 1.16
            Case "Eyeball Soup"
                foodOutput(0) = "Accuracy +12"
                ' Flat accuracy only, so the gain is 12 at any starting accuracy.
                foodBonus += 12
            Case "Fatty Tuna Sushi"
                foodOutput(0) = "Accuracy +16%" & vbNewLine _
                               & "Dexterity +3"
                foodBonus = (foodBonus + 3 / dexterity) * 1.16
            Case "Hedgehog Pie"
                foodOutput(0) = "Accuracy +5"
                foodBonus += 5
            Case "Ikra Gunkan"
                foodOutput(0) = "Accuracy +17%" & vbNewLine _
                               & "(Cap: 28)" & vbNewLine _
                               & "Dexterity +3"
                ' Same capped pattern with a 17% rate and cap 28; the cap applies above 28 / 0.17
                ' ≈ 164.7 of accuracy plus the 2.25 Dexterity share.
                If ((foodBonus + 3 / dexterity) * 0.17) > 28 Then
                    foodBonus = foodBonus + 3 / dexterity + 28
                Else
                    foodBonus = (foodBonus + 3 / dexterity) * 1.17
                End If
            Case "Ikra Gunkan +1"
                foodOutput(0) = "Accuracy +17%" & vbNewLine _
                               & "(Cap: 30)" & vbNewLine _
                               & "Dexterity +3"
                If ((foodBonus + 3 / dexterity) * 0.17) > 30 Then
                    foodBonus = foodBonus + 3 / dexterity + 30
                Else
                    foodBonus = (foodBonus + 3 / dexterity) * 1.17
                End If
            Case "Jack-o'-Lantern"
                foodOutput(0) = "Accuracy +10"
                foodBonus += 10
            Case "Marinara Pizza"
                foodOutput(0) = "Accuracy +10%" & vbNewLine _
                               & "(Cap: 40)"
                ' Capped with no Dexterity term: 10% of 500 is 50 > 40, so 500 becomes 540, while
                ' 300 becomes 330.
                If (foodBonus * 0.1) > 40 Then
                    foodBonus += 40
                Else
                    foodBonus *= 1.1
                End If
            Case "Marinara Pizza +1"
                foodOutput(0) = "Accuracy +11%" & vbNewLine _
                               & "(Cap: 44)"
                If (foodBonus * 0.11) > 44 Then
                    foodBonus += 44
                Else
                    foodBonus *= 1.11
                End If
            Case "Optical Soup"
                foodOutput(0) = "Accuracy +15"
                foodBonus += 15
            Case "Porcupine Pie"
                foodOutput(0) = "Accuracy +5"
                foodBonus += 5
            Case "Rice Dumpling"
                foodOutput(0) = "Accuracy +5"
                foodBonus += 5
            Case "Sea Bass Croute"
                foodOutput(0) = "Accuracy +3" & vbNewLine _
                               & "Dexterity +4"
                foodBonus = foodBonus + 4 / dexterity + 3
            Case "Sea Spray Risotto"
                foodOutput(0) = "Accuracy +6%" & vbNewLine _
                               & "(Cap: 20)" & vbNewLine _
                               & "Dexterity +6"
                ' Same as Bream Risotto but with cap 20, which engages above 20 / 0.06 ≈ 333.3 of
                ' accuracy plus the 4.5 Dexterity share.
                If ((foodBonus + 6 / dexterity) * 0.06) > 20 Then
                    foodBonus = foodBonus + 6 / dexterity + 20
                Else
                    foodBonus = (foodBonus + 6 / dexterity) * 1.06
                End If
            Case "Seafood Stewpot"
                foodOutput(0) = "Accuracy +5"
                foodBonus += 5
            Case "Sole Sushi"
                foodOutput(0) = "Accuracy +15%" & vbNewLine _
                               & "Dexterity +6"
                foodBonus = (foodBonus + 6 / dexterity) * 1.15
            Case "Sole Sushi +1"
                foodOutput(0) = "Accuracy +16%" & vbNewLine _
                               & "Dexterity +6"
                foodBonus = (foodBonus + 6 / dexterity) * 1.16
            Case "Sopa Pez Blanco"
                foodOutput(0) = "Accuracy +3" & vbNewLine _
                               & "Dexterity +6"
                foodBonus = foodBonus + 6 / dexterity + 3
            Case "Squid Sushi"
                foodOutput(0) = "Accuracy +15%" & vbNewLine _
                                   & "Dexterity +6"
                foodBonus = (foodBonus + 6 / dexterity) * 1.15
            Case "Squid Sushi +1"
                foodOutput(0) = "Accuracy +16%" & vbNewLine _
                                   & "Dexterity +6"
                foodBonus = (foodBonus + 6 / dexterity) * 1.16
            Case "Tentacle Sushi"
                foodOutput(0) = "Accuracy +19%" & vbNewLine _
                               & "(Cap: 18)" & vbNewLine _
                               & "Dexterity +3"
                ' Cap 18 at 19% takes over above about 94.7 of accuracy plus the 2.25 Dexterity
                ' share.
                If ((foodBonus + 3 / dexterity) * 0.19) > 18 Then
                    foodBonus = foodBonus + 3 / dexterity + 18
                Else
                    foodBonus = (foodBonus + 3 / dexterity) * 1.19
                End If
            ' Unlike the plain Tentacle Sushi case, this one has no cap branch, so the 19% applies
            ' at any accuracy.
            Case "Tentacle Sushi +1"
                foodOutput(0) = "Accuracy +19%" & vbNewLine _
                               & "Dexterity +3"
                foodBonus = (foodBonus + 3 / dexterity) * 1.19
            Case "Tuna Sushi"
                foodOutput(0) = "Accuracy +15%" & vbNewLine _
                               & "Dexterity +3"
                foodBonus = (foodBonus + 3 / dexterity) * 1.15
            Case "Urchin Sushi"
                foodOutput(0) = "Accuracy +15%"
                foodBonus *= 1.15
            Case "Urchin Sushi +1"
                foodOutput(0) = "Accuracy +16%"
                foodBonus *= 1.16
            Case "Whitefish Stew"
                foodOutput(0) = "Accuracy +3" & vbNewLine _
                               & "Dexterity +3"
                ' Flat: 3 Dexterity gives 2.25 accuracy, plus 3 flat, so 300 becomes 305.25.
                foodBonus = (foodBonus + 3 / dexterity) + 3
            Case "Yahata Sushi"
                foodOutput(0) = "Accuracy +11%" & vbNewLine _
                               & "Dexterity +2"
                foodBonus = (foodBonus + 2 / dexterity) * 1.11
            ' foodBonus still holds the input value, so slot 1 carries the unchanged accuracy
            ' alongside the "Name Not Found!" text.
            Case Else
                foodOutput(0) = "Name Not Found!"
        End Select

        ' The invariant culture makes the decimal separator a period whatever the machine's
        ' locale, so a caller parsing with the invariant culture gets the same number back.
        foodOutput(1) = foodBonus.ToString(System.Globalization.CultureInfo.InvariantCulture)
        Return foodOutput
    End Function

    ''' <summary>
    ''' Ranged counterpart of ApplyMeleeFoodBonus, with the same two written slots and the same "No
    ''' Food" and unknown-name behaviour. Agility replaces Dexterity and is worth half its value in
    ''' ranged accuracy.
    ''' </summary>
    Friend Function ApplyRangedFoodBonus(currentRangedAccuracy As Single, foodName As String) As String()
        Dim foodOutput(2) As String
        ' Kept as Single, so each result is rounded to single precision when stored, and slot 1
        ' carries that precision.
        Dim foodBonus As Single = currentRangedAccuracy

        Select Case foodName
            Case "No Food"
                foodOutput(0) = ""
            Case "Bass Meuniere"
                foodOutput(0) = "Ranged Accuracy +6%" & vbNewLine _
                               & "(Cap: 15)" & vbNewLine _
                               & "Agility +3"
                ' VB's / is floating-point division even on integer literals, so 3 / 2 is 1.5, not
                ' 1. From 300: (300 + 1.5) × 0.06 = 18.09 > 15, giving 301.5 + 15 = 316.5.
                If ((foodBonus + 3 / 2) * 0.06) > 15 Then
                    foodBonus = (foodBonus + 3 / 2) + 15
                Else
                    foodBonus = (foodBonus + 3 / 2) * 1.06
                End If
            Case "Bass Meuniere +1"
                foodOutput(0) = "Ranged Accuracy +6%" & vbNewLine _
                               & "(Cap: 20)" & vbNewLine _
                               & "Agility +3"
                ' Same as Bass Meuniere with cap 20, which engages above about 333.3 of accuracy
                ' plus the 1.5 Agility share.
                If ((foodBonus + 3 / 2) * 0.06) > 20 Then
                    foodBonus = (foodBonus + 3 / 2) + 20
                Else
                    foodBonus = (foodBonus + 3 / 2) * 1.06
                End If
            Case "Batagreen Sautee"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 15)" & vbNewLine _
                               & "Agility +1"
                ' 1 / 2 adds 0.5; a cap of 15 at 7% engages above about 214.3 of accuracy plus
                ' that share.
                If ((foodBonus + 1 / 2) * 0.07) > 15 Then
                    foodBonus = (foodBonus + 1 / 2) + 15
                Else
                    foodBonus = (foodBonus + 1 / 2) * 1.07
                End If
            Case "Bataquiche"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 15)" & vbNewLine _
                               & "Agility +1"
                If ((foodBonus + 1 / 2) * 0.07) > 15 Then
                    foodBonus = (foodBonus + 1 / 2) + 15
                Else
                    foodBonus = (foodBonus + 1 / 2) * 1.07
                End If
            Case "Bataquiche +1"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 20)" & vbNewLine _
                               & "Agility +1"
                If ((foodBonus + 1 / 2) * 0.07) > 20 Then
                    foodBonus = (foodBonus + 1 / 2) + 20
                Else
                    foodBonus = (foodBonus + 1 / 2) * 1.07
                End If
            Case "Beaugreen Sautee"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 15)" & vbNewLine _
                               & "Agility +1"
                If ((foodBonus + 1 / 2) * 0.07) > 15 Then
                    foodBonus = (foodBonus + 1 / 2) + 15
                Else
                    foodBonus = (foodBonus + 1 / 2) * 1.07
                End If
            Case "Black Curry"
                foodOutput(0) = "Ranged Accuracy +5"
                ' Flat +5 with no stat term, unlike the melee Black Curry, which also adds
                ' Dexterity.
                foodBonus += 5
            Case "Bream Sushi"
                foodOutput(0) = "Ranged Accuracy +16%"
                foodBonus *= 1.16
            Case "Bream Sushi +1"
                foodOutput(0) = "Ranged Accuracy +17%"
                foodBonus *= 1.17
            Case "Dorado Sushi"
                foodOutput(0) = "Ranged Accuracy +15%"
                foodBonus *= 1.15
            Case "Dorado Sushi +1"
                foodOutput(0) = "Ranged Accuracy +16%"
                foodBonus *= 1.16
            Case "Emerald Quiche"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 20)" & vbNewLine _
                               & "Agility +1"
                If ((foodBonus + 1 / 2) * 0.07) > 20 Then
                    foodBonus = (foodBonus + 1 / 2) + 20
                Else
                    foodBonus = (foodBonus + 1 / 2) * 1.07
                End If
            Case "Emerald Soup"
                foodOutput(0) = "Ranged Accuracy +6" & vbNewLine _
                               & "Agility +2"
                ' 2 / 2 adds exactly 1 for Agility +2, then a flat 6, so 300 becomes 307.
                foodBonus = (foodBonus + 2 / 2) + 6
            Case "Eyeball Soup"
                foodOutput(0) = "Ranged Accuracy +12"
                foodBonus += 12
            Case "Fatty Tuna Sushi"
                foodOutput(0) = "Ranged Accuracy +16%"
                foodBonus *= 1.16
            Case "Flounder Meuniere"
                foodOutput(0) = "Ranged Accuracy +15"
                foodBonus += 15
            ' Gives the same flat +15 as plain Flounder Meuniere, with no Agility term.
            Case "Flounder Meuniere +1"
                foodOutput(0) = "Ranged Accuracy +15"
                foodBonus += 15
            Case "Green Curry"
                foodOutput(0) = "Ranged Accuracy +5%" & vbNewLine _
                               & "(Cap: 25)" & vbNewLine _
                               & "Agility +2"
                ' 5% with cap 25 engages only above 500 of accuracy plus the 1 Agility share.
                If ((foodBonus + 2 / 2) * 0.05) > 25 Then
                    foodBonus = (foodBonus + 2 / 2) + 25
                Else
                    foodBonus = (foodBonus + 2 / 2) * 1.05
                End If
            Case "Green Quiche"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 15)" & vbNewLine _
                               & "Agility +1"
                If ((foodBonus + 1 / 2) * 0.07) > 15 Then
                    foodBonus = (foodBonus + 1 / 2) + 15
                Else
                    foodBonus = (foodBonus + 1 / 2) * 1.07
                End If
            Case "Herb Quus"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 10)"
                ' Capped with no Agility term: at 7%, the cap of 10 engages above about 142.9, so
                ' 200 becomes 210 rather than 214.
                If (foodBonus * 0.07) > 10 Then
                    foodBonus += 10
                Else
                    foodBonus *= 1.07
                End If
            Case "Ikra Gunkan"
                foodOutput(0) = "Ranged Accuracy +17%" & vbNewLine _
                               & "(Cap: 28)"
                ' Ranged Ikra Gunkan has no stat term, unlike the melee case; from 200, 200 × 0.17
                ' = 34 > 28, giving 228.
                If (foodBonus * 0.17) > 28 Then
                    foodBonus += 28
                Else
                    foodBonus *= 1.17
                End If
            Case "Ikra Gunkan +1"
                foodOutput(0) = "Ranged Accuracy +17%" & vbNewLine _
                               & "(Cap: 30)"
                If (foodBonus * 0.17) > 30 Then
                    foodBonus += 30
                Else
                    foodBonus *= 1.17
                End If
            Case "Ilm-long Sub"
                foodOutput(0) = "Ranged Accuracy +3" & vbNewLine _
                               & "Agility +1"
                ' Flat: the 0.5 Agility share plus 3, so 300 becomes 303.5.
                foodBonus = (foodBonus + 1 / 2) + 3
            Case "Jack-o'-Soup"
                foodOutput(0) = "Ranged Accuracy +8%" & vbNewLine _
                               & "(Cap: 25)" & vbNewLine _
                               & "Agility +3"
                If ((foodBonus + 3 / 2) * 0.08) > 25 Then
                    foodBonus = (foodBonus + 3 / 2) + 25
                Else
                    foodBonus = (foodBonus + 3 / 2) * 1.08
                End If
            Case "Medicinal Gruel"
                foodOutput(0) = "Ranged Accuracy +15%" & vbNewLine _
                               & "(Cap: 15)" & vbNewLine _
                               & "Agility +2"
                ' 15% with cap 15 engages only above 100 of accuracy plus the 1 Agility share;
                ' from 99, 100 × 0.15 = 15 is not above the cap, so the result is 100 × 1.15 =
                ' 115.
                If ((foodBonus + 2 / 2) * 0.15) > 15 Then
                    foodBonus = (foodBonus + 2 / 2) + 15
                Else
                    foodBonus = (foodBonus + 2 / 2) * 1.15
                End If
            Case "Medicinal Quus"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 15)"
                If (foodBonus * 0.07) > 15 Then
                    foodBonus += 15
                Else
                    foodBonus *= 1.07
                End If
            Case "Monastic Sautee"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 20)" & vbNewLine _
                               & "Agility +1"
                If ((foodBonus + 1 / 2) * 0.07) > 20 Then
                    foodBonus = (foodBonus + 1 / 2) + 20
                Else
                    foodBonus = (foodBonus + 1 / 2) * 1.07
                End If
            Case "Optical Soup"
                foodOutput(0) = "Ranged Accuracy +15"
                foodBonus += 15
            Case "Pea Soup"
                foodOutput(0) = "Ranged Accuracy +5" & vbNewLine _
                               & "Agility +1"
                foodBonus = (foodBonus + 1 / 2) + 5
            Case "Pumpkin Soup"
                foodOutput(0) = "Ranged Accuracy +8%" & vbNewLine _
                               & "(Cap: 20)" & vbNewLine _
                               & "Agility +3"
                ' 8% with cap 20 engages above 250 of accuracy plus the 1.5 Agility share; from
                ' 300, 301.5 × 0.08 = 24.12 > 20, giving 321.5.
                If ((foodBonus + 3 / 2) * 0.08) > 20 Then
                    foodBonus = (foodBonus + 3 / 2) + 20
                Else
                    foodBonus = (foodBonus + 3 / 2) * 1.08
                End If
            Case "Salmon Croute"
                foodOutput(0) = "Ranged Accuracy +6%" & vbNewLine _
                               & "(Cap: 15)"
                If (foodBonus * 0.06) > 15 Then
                    foodBonus += 15
                Else
                    foodBonus *= 1.06
                End If
            Case "Salmon Meuniere"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 10)"
                If (foodBonus * 0.07) > 10 Then
                    foodBonus += 10
                Else
                    foodBonus *= 1.07
                End If
            Case "Salmon Meuniere +1"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 15)"
                If (foodBonus * 0.07) > 15 Then
                    foodBonus += 15
                Else
                    foodBonus *= 1.07
                End If
            Case "Salmon Sub"
                foodOutput(0) = "Ranged Accuracy +2" & vbNewLine _
                               & "Agility +1"
                foodBonus = (foodBonus + 1 / 2) + 2
            Case "Sea Bass Croute"
                foodOutput(0) = "Ranged Accuracy +6%" & vbNewLine _
                               & "(Cap: 20)"
                If (foodBonus * 0.06) > 20 Then
                    foodBonus += 20
                Else
                    foodBonus *= 1.06
                End If
            Case "Sole Sushi"
                foodOutput(0) = "Ranged Accuracy +15%"
                foodBonus *= 1.15
            Case "Sole Sushi +1"
                foodOutput(0) = "Ranged Accuracy +16%"
                foodBonus *= 1.16
            Case "Sopa Pez Blanco"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 10)"
                If (foodBonus * 0.07) > 10 Then
                    foodBonus += 10
                Else
                    foodBonus *= 1.07
                End If
            Case "Squid Sushi"
                foodOutput(0) = "Ranged Accuracy +15%" & vbNewLine _
                                & "Agility +5"
                ' Agility +5 adds 2.5 before the 15%: from 300, 302.5 × 1.15 = 347.875.
                foodBonus = (foodBonus + 5 / 2) * 1.15
            Case "Squid Sushi +1"
                foodOutput(0) = "Ranged Accuracy +16%" & vbNewLine _
                                & "Agility +5"
                foodBonus = (foodBonus + 5 / 2) * 1.16
            Case "Sunset Soup"
                foodOutput(0) = "Ranged Accuracy +9%" & vbNewLine _
                               & "(Cap: 20)" & vbNewLine _
                               & "Agility +3"
                If ((foodBonus + 3 / 2) * 0.09) > 20 Then
                    foodBonus = (foodBonus + 3 / 2) + 20
                Else
                    foodBonus = (foodBonus + 3 / 2) * 1.09
                End If
            Case "Tentacle Sushi"
                foodOutput(0) = "Ranged Accuracy +19%" & vbNewLine _
                               & "(Cap: 18)" & vbNewLine _
                               & "Agility +3"
                If ((foodBonus + 3 / 2) * 0.19) > 18 Then
                    foodBonus = (foodBonus + 3 / 2) + 18
                Else
                    foodBonus = (foodBonus + 3 / 2) * 1.19
                End If
            ' No cap branch here, unlike the plain Tentacle Sushi case just above.
            Case "Tentacle Sushi +1"
                foodOutput(0) = "Ranged Accuracy +19%" & vbNewLine _
                               & "Agility +3"
                foodBonus = (foodBonus + 3 / 2) * 1.19
            Case "Timbre Timbers Salad"
                foodOutput(0) = "Ranged Accuracy +8%" & vbNewLine _
                               & "(Cap: 15)" & vbNewLine _
                               & "Agility +5"
                If ((foodBonus + 5 / 2) * 0.08) > 15 Then
                    foodBonus = (foodBonus + 5 / 2) + 15
                Else
                    foodBonus = (foodBonus + 5 / 2) * 1.08
                End If
            Case "Timbre Timbers Taco"
                foodOutput(0) = "Ranged Accuracy +8%" & vbNewLine _
                               & "(Cap: 15)" & vbNewLine _
                               & "Agility +5"
                If ((foodBonus + 5 / 2) * 0.08) > 15 Then
                    foodBonus = (foodBonus + 5 / 2) + 15
                Else
                    foodBonus = (foodBonus + 5 / 2) * 1.08
                End If
            Case "Tomato Soup"
                foodOutput(0) = "Ranged Accuracy +9%" & vbNewLine _
                               & "(Cap: 15)" & vbNewLine _
                               & "Agility +3"
                ' 9% with cap 15 engages above about 166.7 of accuracy plus the 1.5 Agility share.
                If ((foodBonus + 3 / 2) * 0.09) > 15 Then
                    foodBonus = (foodBonus + 3 / 2) + 15
                Else
                    foodBonus = (foodBonus + 3 / 2) * 1.09
                End If
            Case "Tuna Sushi"
                foodOutput(0) = "Ranged Accuracy +15%"
                foodBonus *= 1.15
            Case "Urchin Sushi"
                foodOutput(0) = "Ranged Accuracy +15%"
                foodBonus *= 1.15
            Case "Urchin Sushi +1"
                foodOutput(0) = "Ranged Accuracy +16%"
                foodBonus *= 1.16
            Case "Vegan Sautee"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 20)" & vbNewLine _
                               & "Agility +1"
                If ((foodBonus + 1 / 2) * 0.07) > 20 Then
                    foodBonus = (foodBonus + 1 / 2) + 20
                Else
                    foodBonus = (foodBonus + 1 / 2) * 1.07
                End If
            Case "Vegetable Broth"
                foodOutput(0) = "Ranged Accuracy +6" & vbNewLine _
                               & "Agility +5"
                foodBonus = (foodBonus + 5 / 2) + 6
            Case "Vegetable Gruel"
                foodOutput(0) = "Ranged Accuracy +15%" & vbNewLine _
                               & "(Cap: 15)" & vbNewLine _
                               & "Agility +2"
                If ((foodBonus + 2 / 2) * 0.15) > 15 Then
                    foodBonus = (foodBonus + 2 / 2) + 15
                Else
                    foodBonus = (foodBonus + 2 / 2) * 1.15
                End If
            Case "Vegetable Soup"
                foodOutput(0) = "Ranged Accuracy +5" & vbNewLine _
                               & "Agility +4"
                ' Agility +4 adds 2, then a flat 5, so 300 becomes 307.
                foodBonus = (foodBonus + 4 / 2) + 5
            Case "Whitefish Stew"
                foodOutput(0) = "Ranged Accuracy +7%" & vbNewLine _
                               & "(Cap: 10)"
                If (foodBonus * 0.07) > 10 Then
                    foodBonus += 10
                Else
                    foodBonus *= 1.07
                End If
            Case "Windurst Salad"
                foodOutput(0) = "Ranged Accuracy +8%" & vbNewLine _
                               & "(Cap: 10)" & vbNewLine _
                               & "Agility +5"
                ' Cap 10 at 8% engages above 125 of accuracy plus the 2.5 Agility share; from 300,
                ' 302.5 × 0.08 = 24.2 > 10, giving 312.5.
                If ((foodBonus + 5 / 2) * 0.08) > 10 Then
                    foodBonus = (foodBonus + 5 / 2) + 10
                Else
                    foodBonus = (foodBonus + 5 / 2) * 1.08
                End If
            Case "Windurst Taco"
                foodOutput(0) = "Ranged Accuracy +8%" & vbNewLine _
                               & "(Cap: 10)" & vbNewLine _
                               & "Agility +5"
                If ((foodBonus + 5 / 2) * 0.08) > 10 Then
                    foodBonus = (foodBonus + 5 / 2) + 10
                Else
                    foodBonus = (foodBonus + 5 / 2) * 1.08
                End If
            ' As in the melee function, slot 1 then carries the input accuracy unchanged.
            Case Else
                foodOutput(0) = "Name Not Found!"
        End Select

        ' The invariant culture fixes the decimal separator as in the melee function; the value
        ' formatted is the Single result.
        foodOutput(1) = foodBonus.ToString(System.Globalization.CultureInfo.InvariantCulture)
        Return foodOutput
    End Function
#End Region

    ''' <summary>
    ''' Computes a hit percentage from an accuracy figure, the level gap and the target's evasion.
    ''' Each point of accuracy above evasion adds half a percent to a 75% base, and the result is
    ''' held between 20 and 95 before it goes through ffcMath.
    ''' </summary>
    Friend Function CalculateHitRate(playerAccuracy As Double, playerLevel As Integer, monsterLevel As Integer, monsterEvasion As Integer, feintActive As Boolean, gravityActive As Boolean) As Double
        Dim accuracy As Double
        Dim maximumHitRate As Double
        ' Evasion is copied into a Double so that the Feint halving below keeps fractions; 301
        ' becomes 150.5.
        Dim combatSkill As Double = monsterEvasion
        ' Gravity lowers evasion by 10 before Feint halves it, and the order changes the result:
        ' 300 becomes 290, then 145, whereas halving first would give 140.
        If gravityActive Then
            combatSkill = combatSkill - 10
        End If
        If feintActive Then
            combatSkill = combatSkill / 2
        End If

        ' Each level of difference shifts accuracy by 4; a player 5 levels below the target loses
        ' 20, and one 5 levels above gains 20.
        accuracy = playerAccuracy + ((playerLevel - monsterLevel) * 4)

        ' Equivalent to 75 + 0.5 × (accuracy − evasion); accuracy 330 against evasion 300 gives 75
        ' + 15 = 90.
        maximumHitRate = (0.75 + ((accuracy - combatSkill) * 0.005)) * 100
        ' Clamps the result to the 20–95 band. Accuracy 40 or more above evasion reaches the 95
        ' ceiling, and 110 or more below reaches the 20 floor; values of exactly 20 or 95 fall
        ' through unchanged.
        Select Case maximumHitRate
            Case Is < 20
                maximumHitRate = 20
            Case Is > 95
                maximumHitRate = 95
        End Select
        ' The clamped value passes through ffcMath.TruncateToTenth before it is returned.
        Return ffcMath.TruncateToTenth(maximumHitRate)
    End Function
End Module
