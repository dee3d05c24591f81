' Fills the two-dimensional String array LeathercraftRecipes with a fixed table of 408 rows and
' four columns, using only literal text. CreateLeathercraftIndex moves one counter, nIndex, from 0
' to 407 and writes columns 0 to 3 of each row before moving on, so the row a block lands in
' depends only on how many increments come before it. Column 0 holds the item text, column 1 a
' comma-separated list, column 2 either None or one or more HQ entries, and column 3 a leading
' number, optionally followed by (Sub) and extra name/number pairs. Rows 0 to 382 run in ascending
' order of that leading number; rows 383 to 407, whose column 0 ends in (Desynthesis), start a
' second run that begins again at 2. The array needs at least 408 rows and four columns before
' this runs.
Partial Module ffcRecipes
    ''' <summary>
    ''' Takes no arguments and returns nothing; its only effect is the writes into
    ''' LeathercraftRecipes. Every value is a literal and the counter restarts at 0 on each call, so
    ''' a second call rewrites the same 408 rows with the same text instead of appending to them.
    ''' Nothing is cleared first, so any row beyond index 407 keeps whatever it held, and the table
    ''' is only complete once the call returns.
    ''' </summary>
    Private Sub CreateLeathercraftIndex()
        ' Row cursor shared by every block. It starts at 0 and rises by exactly one before each
        ' row after the first, so a block's row index equals the number of increments above it:
        ' the Potion Tank block follows one increment and lands in row 1, and Water Tank lands in
        ' row 2. If an increment is dropped during an edit, the next block overwrites the previous
        ' row; an extra increment leaves a row unwritten.
        Dim nIndex As Integer = 0

        ' Row 0, written before any increment. Column 1 splits on commas into four parts with
        ' Earth first, column 2 is a single HQ entry, and column 3 holds leading number 1 followed
        ' by (Sub) and two name/number pairs. Parchment in column 1 is the column 0 text of two
        ' rows at leading number 31 much further down, so an entry can refer to a row that comes
        ' after it.
        LeathercraftRecipes(nIndex, 0) = "Love Chocolate"
        ' The separator is a bare comma with no spaces around it: Split("Earth,Heart
        ' Chocolate,Parchment,Scarlet Ribbon", ",") gives Earth, Heart Chocolate, Parchment and
        ' Scarlet Ribbon, and no part needs trimming. In rows without a key item the leading word
        ' sits at index 0, so code that wants only the items must skip it.
        LeathercraftRecipes(nIndex, 1) = "Earth,Heart Chocolate,Parchment,Scarlet Ribbon"
        ' Single-tier form: the literal prefix HQ, a colon and a space, then the item text. Taking
        ' the substring after ": " gives Truelove Chocolate. Multi-tier rows use numbered labels
        ' instead, so a reader has to accept both the HQ: and the HQn: prefixes.
        LeathercraftRecipes(nIndex, 2) = "HQ: Truelove Chocolate"
        ' Column 3 is free text. Its first token is the leading number; (Sub) may follow; each
        ' later piece after a comma and space is a name with a number or ? in parentheses. Val on
        ' this string returns 1, because Val skips the space and stops at the opening parenthesis,
        ' while Integer.Parse on the whole string would throw. Splitting on ", " gives 1 (Sub),
        ' Clothcraft (1) and Cooking (1).
        LeathercraftRecipes(nIndex, 3) = "1 (Sub), Clothcraft (1), Cooking (1)"

        ' Every block has the same shape: one increment, then writes to columns 0, 1, 2 and 3. If
        ' a block skipped a column, that cell would keep its earlier contents, which is Nothing in
        ' a freshly created String array, and a reader calling a method on it would get a
        ' NullReferenceException.
        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Potion Tank"
        LeathercraftRecipes(nIndex, 1) = "Earth,Brass Tank,Potion x4,Sheep Leather"
        ' None is an ordinary four-letter string, not Nothing and not an empty string. A test for
        ' a missing HQ entry therefore has to compare against this text; String.IsNullOrEmpty
        ' would report this row as having an entry.
        LeathercraftRecipes(nIndex, 2) = "None"
        ' The pair Alchemy (44) sits beside leading number 1. The number in parentheses has no
        ' size relation to the leading number and can be far larger, so code must not bound one by
        ' the other.
        LeathercraftRecipes(nIndex, 3) = "1 (Sub), Alchemy (44)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Water Tank"
        LeathercraftRecipes(nIndex, 1) = "Earth,Brass Tank,Sheep Leather,Water Cluster"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "1 (Sub), Alchemy (6)"

        nIndex += 1
        ' Rows 3 and 4 share the column 0 text Sheep Leather and differ only in the last entry of
        ' column 1, Willow Log against Windurstian Tea Leaves. Column 0 is therefore not a unique
        ' key: Dictionary.Add keyed on it would throw ArgumentException at row 4, and assignment
        ' through the indexer would silently keep only the later row.
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Sheepskin,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "2"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Sheepskin,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "2"

        nIndex += 1
        ' Quantities are written into the text itself: column 0 ends in x3, and column 1 has
        ' Sheepskin x3 and Windurstian Tea Leaves x3. There is no count column, so a reader that
        ' needs a number must split off the trailing space, x and digits, and treat a name without
        ' that suffix as one. An exact match on Sheep Leather will not find this row, because its
        ' column 0 is Sheep Leather x3.
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather x3"
        ' Column 1 starts with a (Key Item) entry, which pushes the leading word to index 1.
        ' Splitting gives six parts: Tanning (Key Item), Dark, Distilled Water, Sheepskin x3,
        ' Tanning Vat and Windurstian Tea Leaves x3. Taking index 0 as the leading word would
        ' return the key item text. In every row here that has a (Key Item) entry, that entry
        ' comes first.
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Distilled Water,Sheepskin x3,Tanning Vat,Windurstian Tea Leaves x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "2"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Smooth Sheep Leather"
        ' Anima entries take counts the same way as other items, as Wind Anima x2 shows. Rows 6
        ' and 7 repeat the pattern of rows 3 and 4: the same column 0, with only Willow Log
        ' replaced by Windurstian Tea Leaves.
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Distilled Water,Light Anima,Sheepskin,Willow Log,Wind Anima x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "2"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Smooth Sheep Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Distilled Water,Light Anima,Sheepskin,Wind Anima x2,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "2"

        nIndex += 1
        ' Rows 8 and 9 differ from rows 6 and 7 only in the middle of column 1, where Water Anima
        ' and one Wind Anima replace Wind Anima x2. The rows share a long common prefix, so
        ' telling them apart means comparing the whole list, not its start.
        LeathercraftRecipes(nIndex, 0) = "Vivio Sheep Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Distilled Water,Light Anima,Sheepskin,Water Anima,Willow Log,Wind Anima"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "2"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Vivio Sheep Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Distilled Water,Light Anima,Sheepskin,Water Anima,Wind Anima,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "2"


        ' The two blank lines above change nothing; only the increment moves the cursor. This
        ' block is therefore row 10, and it is the first with leading number 3.
        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bronze Cap"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Sheet,Sheep Leather x2"
        ' Many HQ entries are the column 0 text with +1 appended. That is only a habit of the
        ' data, not a rule the code enforces, and later rows name unrelated items, so column 2
        ' must always be read rather than derived from column 0.
        LeathercraftRecipes(nIndex, 2) = "HQ: Bronze Cap +1"
        ' Worked read: Val gives 3, and splitting on ", " gives 3 (Sub) and Smithing (4). In the
        ' second piece, the text between the parentheses is 4, and the text before the opening
        ' parenthesis, once trimmed, is Smithing.
        LeathercraftRecipes(nIndex, 3) = "3 (Sub), Smithing (4)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bronze Leggings"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Sheet x2,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Bronze Leggings +1"
        LeathercraftRecipes(nIndex, 3) = "3 (Sub), Smithing (7)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bronze Mittens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Sheet,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Bronze Mittens +1"
        LeathercraftRecipes(nIndex, 3) = "3 (Sub), Smithing (5)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bronze Subligar"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Sheet,Grass Cloth,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Bronze Subligar +1"
        LeathercraftRecipes(nIndex, 3) = "3 (Sub), Smithing (9)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cesti"
        LeathercraftRecipes(nIndex, 1) = "Earth,Ash Lumber,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Cesti +1"
        ' There is no (Sub) here, so the leading number is followed directly by a comma: 3,
        ' Woodworking (1). A reader that expects (Sub) before the first comma must treat it as
        ' optional; splitting on ", " still gives 3 and Woodworking (1).
        LeathercraftRecipes(nIndex, 3) = "3, Woodworking (1)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Vagabond's Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Nomad's Gloves"
        ' Bare number form: column 3 is just 3, so splitting on ", " returns one element and any
        ' loop over extra pairs runs zero times.
        LeathercraftRecipes(nIndex, 3) = "3"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Wool"
        ' Column 1 can be as short as the leading word plus a single item, here Wind and Sheepskin
        ' x2. Code must not expect more than one item after the leading word.
        LeathercraftRecipes(nIndex, 1) = "Wind,Sheepskin x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "4"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bone Leggings"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bone Chip,Giant Femur,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Bone Leggings +1"
        LeathercraftRecipes(nIndex, 3) = "5 (Sub), Bonecraft (22)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bone Mittens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bone Chip x2,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Bone Mittens +1"
        LeathercraftRecipes(nIndex, 3) = "5 (Sub), Bonecraft (20)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Chain Mittens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Iron Chain x2,Ram Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Chain Mittens +1"
        LeathercraftRecipes(nIndex, 3) = "5 (Sub), Smithing (31)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Iron Cuisses"
        ' Leather Trousers in column 1 is the column 0 text of a row with leading number 9 further
        ' down. The table stores no link between the two rows; following such a chain means
        ' matching text, and the row being referred to may come later in the array than the row
        ' that uses it.
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Thread,Iron Scales x2,Leather Trousers"
        LeathercraftRecipes(nIndex, 2) = "HQ: Iron Cuisses +1"
        LeathercraftRecipes(nIndex, 3) = "5 (Sub), Smithing (35)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Leather Bandana"
        LeathercraftRecipes(nIndex, 1) = "Wind,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Leather Bandana +1"
        LeathercraftRecipes(nIndex, 3) = "5"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Scale Cuisses"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Scales x2,Cotton Thread,Leather Trousers"
        LeathercraftRecipes(nIndex, 2) = "HQ: Solid Cuisses"
        ' Column 2 here names Solid Cuisses rather than Scale Cuisses +1. The HQ text can share
        ' nothing predictable with column 0.
        LeathercraftRecipes(nIndex, 3) = "5 (Sub), Smithing (15)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Steel Cuisses"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Thread,Leather Trousers,Steel Scales x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Steel Cuisses +1"
        LeathercraftRecipes(nIndex, 3) = "5 (Sub), Smithing (55)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Vagabond's Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Scales,Grass Cloth,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Nomad's Boots"
        LeathercraftRecipes(nIndex, 3) = "5"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bone Subligar"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bone Chip,Grass Cloth,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Bone Subligar +1"
        LeathercraftRecipes(nIndex, 3) = "6 (Sub), Bonecraft (24)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Greaves"
        ' Iron Chain appears here and in many later belts and studded items, yet it is never the
        ' column 0 text of any row. Many inputs have no matching row, so a chain walk must stop
        ' cleanly when a name is not found.
        LeathercraftRecipes(nIndex, 1) = "Earth,Iron Chain,Iron Sheet,Ram Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Greaves +1"
        LeathercraftRecipes(nIndex, 3) = "6 (Sub), Smithing (33)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Leather Highboots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Scales,Sheep Leather x3"
        LeathercraftRecipes(nIndex, 2) = "HQ: Leather Highboots +1"
        LeathercraftRecipes(nIndex, 3) = "6"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Wrapped Bow"
        LeathercraftRecipes(nIndex, 1) = "Wind,Sheep Leather,Wool Thread,Yew Lumber"
        LeathercraftRecipes(nIndex, 2) = "HQ: Wrapped Bow +1"
        LeathercraftRecipes(nIndex, 3) = "6 (Sub), Woodworking (24)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bone Harness"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bone Chip,Giant Femur,Pugil Scales,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Bone Harness +1"
        LeathercraftRecipes(nIndex, 3) = "7 (Sub), Bonecraft (26)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Chain Hose"
        LeathercraftRecipes(nIndex, 1) = "Earth,Iron Chain x2,Linen Cloth,Ram Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Chain Hose +1"
        LeathercraftRecipes(nIndex, 3) = "7 (Sub), Smithing (35)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Rabbit Mantle"
        ' Counts are not limited to small values: Rabbit Hide x5 here, and x33 in a column 0
        ' further down. A count parser should read every digit after the x, not just one
        ' character.
        LeathercraftRecipes(nIndex, 1) = "Earth,Grass Thread,Rabbit Hide x5"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rabbit Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "7"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Beetle Leggings"
        ' Lizard Skin enters here with x2. It is never the column 0 text of a main row, yet it
        ' shows up as HQ text in the desynthesis rows, so column 2 can name items that otherwise
        ' appear only as inputs.
        LeathercraftRecipes(nIndex, 1) = "Earth,Beetle Jaw,Beetle Shell,Lizard Skin x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Beetle Leggings +1"
        LeathercraftRecipes(nIndex, 3) = "8 (Sub), Bonecraft (32)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Beetle Mittens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Beetle Shell,Lizard Skin x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Beetle Mittens +1"
        LeathercraftRecipes(nIndex, 3) = "8 (Sub), Bonecraft (30)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Leather Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Grass Cloth,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Leather Gloves +1"
        LeathercraftRecipes(nIndex, 3) = "8"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "San d'Orian Cesti"
        ' Apostrophes occur inside names in both column 0 and column 1 (San d'Orian Cesti, Royal
        ' Archer's Cesti). Code that embeds these cells in quoted SQL or similar text must escape
        ' them, because the apostrophe is part of the name.
        LeathercraftRecipes(nIndex, 1) = "Earth,Royal Archer's Cesti,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Kingdom Cesti"
        LeathercraftRecipes(nIndex, 3) = "8"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Beetle Harness"
        LeathercraftRecipes(nIndex, 1) = "Earth,Beetle Shell x2,Lizard Skin x3"
        LeathercraftRecipes(nIndex, 2) = "HQ: Beetle Harness +1"
        LeathercraftRecipes(nIndex, 3) = "9 (Sub), Bonecraft (36)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Beetle Subligar"
        LeathercraftRecipes(nIndex, 1) = "Earth,Beetle Jaw,Cotton Cloth,Lizard Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Beetle Subligar +1"
        LeathercraftRecipes(nIndex, 3) = "9 (Sub), Bonecraft (34)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Breeches"
        LeathercraftRecipes(nIndex, 1) = "Earth,Linen Cloth,Mythril Chain x2,Ram Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Breeches +1"
        LeathercraftRecipes(nIndex, 3) = "9 (Sub), Goldsmithing (48)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Leather Trousers"
        LeathercraftRecipes(nIndex, 1) = "Earth,Grass Cloth x2,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Leather Trousers +1"
        LeathercraftRecipes(nIndex, 3) = "9"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Padded Cap"
        LeathercraftRecipes(nIndex, 1) = "Earth,Iron Sheet,Lizard Skin x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Strong Cap"
        LeathercraftRecipes(nIndex, 3) = "9 (Sub), Smithing (39)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Trader's Chapeau"
        ' This is the first of four consecutive rows that share leading number 9, (Sub) and a
        ' Clothcraft pair. Across Chapeau, Cuffs, Saio and Slops the Clothcraft numbers run 22,
        ' 23, 25 and 24, so rows with the same leading number keep their written order and are not
        ' sorted by the bracketed number.
        LeathercraftRecipes(nIndex, 1) = "Earth,Beeswax,Cotton Cloth,Red Grass Cloth x2,Red Grass Thread,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Baron's Chapeau"
        LeathercraftRecipes(nIndex, 3) = "9 (Sub), Clothcraft (22)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Trader's Cuffs"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth,Red Grass Cloth,Red Grass Thread,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Baron's Cuffs"
        LeathercraftRecipes(nIndex, 3) = "9 (Sub), Clothcraft (23)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Trader's Saio"
        ' Seven entries follow the leading word, and the count x2 sits on an entry in the middle
        ' of the list. Counts can appear on any item, not only the last.
        LeathercraftRecipes(nIndex, 1) = "Earth,Beeswax,Brass Chain,Cotton Cloth,Ram Leather,Red Grass Cloth x2,Red Grass Thread,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Baron's Saio"
        LeathercraftRecipes(nIndex, 3) = "9 (Sub), Clothcraft (25)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Trader's Slops"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth x2,Red Grass Cloth,Red Grass Thread,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Baron's Slops"
        LeathercraftRecipes(nIndex, 3) = "9 (Sub), Clothcraft (24)"


        ' Row 45, and the first with leading number 10; the blank lines before it do not shift the
        ' index. Column 0 carries the count x33 in its text.
        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Brilliant Snow x33"
        LeathercraftRecipes(nIndex, 1) = "Ice,Distilled Water,Glass Fiber,Holy Water,Rock Salt,Sheep Leather"
        ' Multi-tier column 2: the entries are separated by commas and labelled HQ1 and HQ2.
        ' Splitting on "," gives HQ1: Brilliant Snow x66 and HQ2: Brilliant Snow x99, and each
        ' label is the text before ": ". Because commas separate entries, no HQ item text can
        ' itself contain a comma.
        LeathercraftRecipes(nIndex, 2) = "HQ1: Brilliant Snow x66,HQ2: Brilliant Snow x99"
        LeathercraftRecipes(nIndex, 3) = "10 (Sub), Alchemy (70)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Iron Mittens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Iron Sheet,Lizard Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Iron Mittens +1"
        LeathercraftRecipes(nIndex, 3) = "10 (Sub), Smithing (41)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Leather Vest"
        LeathercraftRecipes(nIndex, 1) = "Earth,Lizard Skin,Sheep Leather x3"
        LeathercraftRecipes(nIndex, 2) = "HQ: Leather Vest +1"
        LeathercraftRecipes(nIndex, 3) = "10"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Pellet Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Igneous Rock x2,Leather Pouch,Sheep Leather"
        ' None in column 2 sits alongside (Sub) and a Smithing pair in column 3. The columns are
        ' independent, so a row without HQ entries can still carry any column 3 form.
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "10 (Sub), Smithing (21)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Carapace Mittens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Crab Shell,Dhalmel Leather,Fish Scales"
        LeathercraftRecipes(nIndex, 2) = "HQ: Carapace Mittens +1"
        LeathercraftRecipes(nIndex, 3) = "11 (Sub), Bonecraft (44)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Leather Pouch"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Scales,Rabbit Hide,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        ' Leather Pouch is this row's column 0. It is also used in column 1 of the Pellet Belt row
        ' just before it, at 10, and later by Bolt Belt and the two worm belts. Column 3 here is
        ' 11, Smithing (4): a pair with no (Sub).
        LeathercraftRecipes(nIndex, 3) = "11, Smithing (4)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Solea"
        LeathercraftRecipes(nIndex, 1) = "Wind,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Solea +1"
        LeathercraftRecipes(nIndex, 3) = "11"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bolt Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Ash Lumber x2,Bronze Bolt Heads x2,Leather Pouch,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "12 (Sub), Woodworking (28)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Carapace Leggings"
        LeathercraftRecipes(nIndex, 1) = "Earth,Crab Shell,Dhalmel Leather x2,Fish Scales"
        LeathercraftRecipes(nIndex, 2) = "HQ: Carapace Leggings +1"
        LeathercraftRecipes(nIndex, 3) = "12 (Sub), Bonecraft (46)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Carapace Subligar"
        LeathercraftRecipes(nIndex, 1) = "Earth,Crab Shell,Dhalmel Leather,Linen Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Carapace Subligar +1"
        LeathercraftRecipes(nIndex, 3) = "12 (Sub), Bonecraft (48)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Faussar"
        LeathercraftRecipes(nIndex, 1) = "Fire,Lizard Skin,Mahogany Lumber,Mythril Ingot x2,Steel Ingot x4"
        LeathercraftRecipes(nIndex, 2) = "HQ: Faussar +1"
        ' Faussar has Fire as its leading word and two pairs after (Sub), Smithing (50) and
        ' Woodworking (40). Column 3 can hold any number of pairs, so a parser must loop over
        ' every piece after the first rather than read a fixed count.
        LeathercraftRecipes(nIndex, 3) = "12 (Sub), Smithing (50), Woodworking (40)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Iron Subligar"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth,Iron Sheet,Lizard Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Iron Subligar +1"
        LeathercraftRecipes(nIndex, 3) = "12 (Sub), Smithing (45)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Karakul Leather"
        ' Karakul Leather has two rows. One is a single-item form with plain amounts. The other
        ' uses the Tanning key item, a Tanning Vat and x3 counts, and its column 0 also ends in
        ' x3. This is the same pairing used for Sheep Leather in rows 3 to 5.
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Imperial Tea Leaves,Karakul Skin"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "12"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Karakul Leather x3"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Distilled Water,Imperial Tea Leaves x3,Karakul Skin x3,Tanning Vat"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "12"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Lizard Belt"
        LeathercraftRecipes(nIndex, 1) = "Wind,Iron Chain,Lizard Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Lizard Belt +1"
        LeathercraftRecipes(nIndex, 3) = "12"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sturdy Trousers"
        ' Key item rows are not limited to leather names in column 0. Sturdy Trousers takes
        ' Leather Purification first, then Earth, two Lambent cells and an existing Leather
        ' Trousers.
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Earth,Lambent Earth Cell,Lambent Fire Cell,Leather Trousers"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "12"


        ' Row 61, and the first with leading number 13; again only the increment, not the blank
        ' lines, advances the cursor. Later worked row numbers are counted from this block.
        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Carapace Harness"
        LeathercraftRecipes(nIndex, 1) = "Earth,Crab Shell x2,Dhalmel Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Carapace Harness +1"
        LeathercraftRecipes(nIndex, 3) = "13 (Sub), Bonecraft (50)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Eisenschuhs"
        LeathercraftRecipes(nIndex, 1) = "Fire,Dhalmel Leather,Iron Sheet x2,Mercury,Sheep Leather,Silver Ingot"
        LeathercraftRecipes(nIndex, 2) = "HQ: Kampfschuhs"
        ' The bracketed value can be a question mark instead of digits, as in Goldsmithing (?).
        ' Integer.Parse on that text throws FormatException and CInt throws InvalidCastException,
        ' while Integer.TryParse returns False and Val returns 0, so a reader must decide
        ' explicitly how to treat it.
        LeathercraftRecipes(nIndex, 3) = "13 (Sub), Smithing (41), Goldsmithing (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Falx"
        LeathercraftRecipes(nIndex, 1) = "Fire,Dhalmel Leather,Holly Lumber,Mythril Ingot,Pearl,Steel Ingot x3"
        LeathercraftRecipes(nIndex, 2) = "HQ: Falx +1"
        ' Falx lists Smithing before Goldsmithing, as Eisenschuhs does just before it, but Barone
        ' Gambieras further down puts Goldsmithing first. Pairs have no fixed position and must be
        ' found by name.
        LeathercraftRecipes(nIndex, 3) = "13 (Sub), Smithing (39), Goldsmithing (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Leather Belt"
        LeathercraftRecipes(nIndex, 1) = "Wind,Iron Chain,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Leather Belt +1"
        ' Leather Belt is this row's column 0 text. Augmenting Belt at 16 and Barbarian's Belt at
        ' 41, both later in the array, list it in column 1.
        LeathercraftRecipes(nIndex, 3) = "13"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Padded Armor"
        LeathercraftRecipes(nIndex, 1) = "Earth,Iron Sheet x3,Lizard Skin x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Strong Harness"
        LeathercraftRecipes(nIndex, 3) = "13 (Sub), Smithing (47)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Fisherman's Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth,Lizard Skin x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Angler's Gloves"
        LeathercraftRecipes(nIndex, 3) = "14"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Karakul Wool"
        LeathercraftRecipes(nIndex, 1) = "Wind,Karakul Skin x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "14"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Lizard Mantle"
        LeathercraftRecipes(nIndex, 1) = "Earth,Grass Thread,Lizard Molt,Lizard Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Lizard Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "14"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Lizard Helm"
        LeathercraftRecipes(nIndex, 1) = "Earth,Lizard Skin x2,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Lizard Helm +1"
        LeathercraftRecipes(nIndex, 3) = "15"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Augmenting Belt"
        ' Augmenting Belt wraps an existing Leather Belt with Leather Purification, Wind and two
        ' Lambent cells. Here the row it refers to comes earlier, at leading number 13, so
        ' references between rows can point in either direction.
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Wind,Lambent Earth Cell,Lambent Fire Cell,Leather Belt"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "16"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Crow Jupon"
        ' Crow Jupon lists five entries after Earth, with Velvet Cloth x3 last, and has (Sub)
        ' followed by two pairs. Crow Gaiters and Crow Hose appear much later with no (Sub) and a
        ' Clothcraft (?) pair, so names in the same family do not share one column 3 form.
        LeathercraftRecipes(nIndex, 1) = "Earth,Gold Thread,Saruta Cotton x2,Sheep Leather,Silver Ingot,Velvet Cloth x3"
        LeathercraftRecipes(nIndex, 2) = "HQ: Raven Jupon"
        LeathercraftRecipes(nIndex, 3) = "16 (Sub), Clothcraft (68), Goldsmithing (21)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Lizard Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Leather Gloves,Lizard Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Fine Gloves"
        LeathercraftRecipes(nIndex, 3) = "16"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Lizard Cesti"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cesti,Lizard Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Burning Cesti"
        LeathercraftRecipes(nIndex, 3) = "17"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Lizard Ledelsens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Brass Sheet,Leather Highboots,Lizard Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Fine Ledelsens"
        ' A pair without (Sub): 18, Goldsmithing (5). Splitting on ", " gives 18 and Goldsmithing
        ' (5). Val on the whole string returns 18, because the comma stops it.
        LeathercraftRecipes(nIndex, 3) = "18, Goldsmithing (5)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Lizard Trousers"
        LeathercraftRecipes(nIndex, 1) = "Earth,Leather Trousers,Lizard Skin x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Fine Trousers"
        LeathercraftRecipes(nIndex, 3) = "18"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Lizard Jerkin"
        LeathercraftRecipes(nIndex, 1) = "Earth,Lizard Skin x3,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Fine Jerkin"
        LeathercraftRecipes(nIndex, 3) = "19"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Wolf Fur"
        ' Column 1 has Wolf Hide x3 while column 0 has no count, so the counts in the two columns
        ' are independent and one cannot be inferred from the other.
        LeathercraftRecipes(nIndex, 1) = "Wind,Wolf Hide x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "19"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Fisherman's Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Scales,Grass Cloth,Lizard Skin x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Angler's Boots"
        LeathercraftRecipes(nIndex, 3) = "20"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Garish Tunic"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bloodthread,Scarlet Linen x3,Sheep Leather,Velvet Cloth x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rubious Tunic"
        LeathercraftRecipes(nIndex, 3) = "20 (Sub), Clothcraft (36)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Jester's Cape"
        LeathercraftRecipes(nIndex, 1) = "Earth,Sheep Leather x2,Silk Cloth x2,Silk Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Jester's Cape +1"
        LeathercraftRecipes(nIndex, 3) = "20 (Sub), Clothcraft (74)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Little Worm Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Animal Glue,Leather Pouch,Sheep Leather,Worm Mulch"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "20"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Lugworm Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Animal Glue,Leather Pouch,Lugworm Sand,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "20"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Noct Beret"
        LeathercraftRecipes(nIndex, 1) = "Earth,Chocobo Feather x2,Linen Cloth,Linen Thread,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Noct Beret +1"
        LeathercraftRecipes(nIndex, 3) = "20 (Sub), Clothcraft (24)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Noct Doublet"
        LeathercraftRecipes(nIndex, 1) = "Earth,Linen Cloth x3,Linen Thread,Saruta Cotton x3,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Noct Doublet +1"
        LeathercraftRecipes(nIndex, 3) = "20 (Sub), Clothcraft (26)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Noct Gaiters"
        LeathercraftRecipes(nIndex, 1) = "Earth,Linen Cloth x3,Sheep Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Noct Gaiters +1"
        LeathercraftRecipes(nIndex, 3) = "20 (Sub), Clothcraft (27)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Noct Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Linen Cloth x2,Linen Thread,Saruta Cotton x2,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Noct Gloves +1"
        LeathercraftRecipes(nIndex, 3) = "20 (Sub), Clothcraft (25)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Seer's Crown"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bone Chip,Coeurl Whisker,Linen Thread,Lizard Molt"
        LeathercraftRecipes(nIndex, 2) = "HQ: Seer's Crown +1"
        LeathercraftRecipes(nIndex, 3) = "20 (Sub), Bonecraft (29)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Seer's Mitts"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth x2,Saruta Cotton,Sheep Leather,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Seer's Mitts +1"
        LeathercraftRecipes(nIndex, 3) = "20 (Sub), Clothcraft (24)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Seer's Slacks"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth x2,Linen Cloth,Sheep Leather,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Seer's Slacks +1"
        LeathercraftRecipes(nIndex, 3) = "20 (Sub), Clothcraft (25)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Seer's Tunic"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth x3,Linen Cloth x2,Sheep Leather,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Seer's Tunic +1"
        LeathercraftRecipes(nIndex, 3) = "20 (Sub), Clothcraft (26)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Smash Cesti"
        ' Smash Cesti starts with Leather Ensorcellment, not the Leather Purification seen before.
        ' Key item text varies, so a reader must take the whole entry before (Key Item) rather
        ' than match against a fixed value. Lizard Cesti in its list is the column 0 text of the
        ' row at leading number 17.
        LeathercraftRecipes(nIndex, 1) = "Leather Ensorcellment (Key Item),Earth,Lambent Earth Cell,Lambent Wind Cell,Lizard Cesti"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "20"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dhalmel Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Dhalmel Hide,Distilled Water,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "21"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dhalmel Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Dhalmel Hide,Distilled Water,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "21"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dhalmel Leather x3"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Dhalmel Hide x3,Distilled Water,Tanning Vat,Windurstian Tea Leaves x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "21"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Fragrant Dhalmel Hide"
        ' After the key item, the leading word here is Water rather than Dark. The leading word
        ' depends on the row and must be read from it, not assumed from the wording of column 0.
        LeathercraftRecipes(nIndex, 1) = "Leather Ensorcellment (Key Item),Water,Dark Anima,Dhalmel Hide,Earth Anima,Wind Anima"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "21"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Garish Slacks"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bloodthread,Linen Cloth,Sheep Leather,Velvet Cloth x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rubious Slacks"
        LeathercraftRecipes(nIndex, 3) = "21 (Sub), Clothcraft (35)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tough Dhalmel Leather"
        ' Tough Dhalmel Leather has two rows that differ only in Willow Log against Windurstian
        ' Tea Leaves. Amored Ring and Powder Boots, further down, list it in column 1.
        LeathercraftRecipes(nIndex, 1) = "Leather Ensorcellment (Key Item),Dark,Dark Anima,Dhalmel Hide,Distilled Water,Willow Log,Wind Anima x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "21"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tough Dhalmel Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Ensorcellment (Key Item),Dark,Dark Anima,Dhalmel Hide,Distilled Water,Wind Anima x2,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "21"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Leather Ring"
        LeathercraftRecipes(nIndex, 1) = "Wind,Dhalmel Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Leather Ring +1"
        LeathercraftRecipes(nIndex, 3) = "22"

        nIndex += 1
        ' Row 100: this block follows 100 increments from 0. Carapace Harness is row 61 and this
        ' is the 39th block after it, so 61 plus 39 gives 100.
        LeathercraftRecipes(nIndex, 0) = "Chocobo Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth,Dhalmel Leather,Lizard Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rider's Gloves"
        LeathercraftRecipes(nIndex, 3) = "23"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bugard Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Bugard Skin,Distilled Water,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bugard Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Bugard Skin,Distilled Water,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bugard Leather x3"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Bugard Skin x3,Distilled Water,Tanning Vat,Windurstian Tea Leaves x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Glossy Bugard Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Bugard Skin,Distilled Water,Light Anima,Willow Log,Wind Anima x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Glossy Bugard Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Bugard Skin,Distilled Water,Light Anima,Wind Anima x2,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Rugged Bugard Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Bugard Skin,Distilled Water,Fire Anima x2,Light Anima,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Rugged Bugard Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Bugard Skin,Distilled Water,Fire Anima x2,Light Anima,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Shade Tiara"
        LeathercraftRecipes(nIndex, 1) = "Earth,Eft Skin,Photoanima,Uragnite Shell"
        LeathercraftRecipes(nIndex, 2) = "HQ: Shade Tiara +1"
        LeathercraftRecipes(nIndex, 3) = "24 (Sub), Bonecraft (38)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Soft Bugard Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Bugard Skin,Distilled Water,Light Anima,Lightning Anima x2,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Soft Bugard Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Bugard Skin,Distilled Water,Light Anima,Lightning Anima x2,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Studded Bandana"
        LeathercraftRecipes(nIndex, 1) = "Earth,Iron Chain,Leather Bandana"
        LeathercraftRecipes(nIndex, 2) = "HQ: Strong Bandana"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tough Bugard Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Bugard Skin,Distilled Water,Earth Anima x2,Light Anima,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tough Bugard Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Bugard Skin,Distilled Water,Earth Anima x2,Light Anima,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Amored Ring"
        ' Both items after Wind are column 0 texts of earlier rows: Leather Ring at 22 and Tough
        ' Dhalmel Leather at 21. This row's dependencies therefore come before it in the array.
        LeathercraftRecipes(nIndex, 1) = "Wind,Leather Ring,Tough Dhalmel Leather"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "25"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Seer's Pumps"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth x2,Sheep Leather,Wool Thread x3"
        LeathercraftRecipes(nIndex, 2) = "HQ: Seer's Pumps +1"
        ' Seer's Pumps sits at 25 with no (Sub), while the other Seer's rows, at 20, carry (Sub).
        ' Rows sharing a name prefix are neither kept together nor given the same column 3 form.
        LeathercraftRecipes(nIndex, 3) = "25, Clothcraft (20)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Shade Harness"
        LeathercraftRecipes(nIndex, 1) = "Earth,Eft Skin,Luminicloth,Photoanima,Tiger Leather,Uragnite Shell x2,Velvet Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Shade Harness +1"
        ' Shade Harness lists Tiger Leather, which is the column 0 text of rows at leading number
        ' 61 far below. Its column 3 has (Sub) with two pairs, Bonecraft (42) and Clothcraft (24).
        LeathercraftRecipes(nIndex, 3) = "25 (Sub), Bonecraft (42), Clothcraft (24)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Warrior's Belt"
        LeathercraftRecipes(nIndex, 1) = "Wind,Dhalmel Leather,Iron Chain"
        LeathercraftRecipes(nIndex, 2) = "HQ: Warrior's Belt +1"
        LeathercraftRecipes(nIndex, 3) = "25"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Errant Cuffs"
        LeathercraftRecipes(nIndex, 1) = "Earth,Gold Thread,Rainbow Cloth,Sheep Leather,Silk Cloth,Turquoise x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Mahatma Cuffs"
        LeathercraftRecipes(nIndex, 3) = "26 (Sub), Clothcraft (98), Goldsmithing (24)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Errant Slops"
        LeathercraftRecipes(nIndex, 1) = "Earth,Rainbow Thread,Ram Leather,Silk Cloth x2,Velvet Cloth x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Mahatma Slops"
        LeathercraftRecipes(nIndex, 3) = "26 (Sub), Clothcraft (94)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Studded Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Dhalmel Leather,Iron Chain,Leather Gloves"
        LeathercraftRecipes(nIndex, 2) = "HQ: Strong Gloves"
        LeathercraftRecipes(nIndex, 3) = "26"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Darksteel Breeches"
        LeathercraftRecipes(nIndex, 1) = "Earth,Darksteel Chain x2,Linen Cloth,Ram Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Darksteel Breeches +1"
        LeathercraftRecipes(nIndex, 3) = "27 (Sub), Smithing (66)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dhalmel Mantle"
        LeathercraftRecipes(nIndex, 1) = "Ice,Dhalmel Hide,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dhalmel Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "27"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Trader's Pigaches"
        LeathercraftRecipes(nIndex, 1) = "Earth,Dhalmel Leather,Red Grass Cloth x2,Red Grass Thread,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Baron's Pigaches"
        ' A question-mark pair without (Sub): 27, Clothcraft (?). Val on the whole text still
        ' gives 27, but the bracketed part is not a number.
        LeathercraftRecipes(nIndex, 3) = "27, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Noct Brais"
        LeathercraftRecipes(nIndex, 1) = "Earth,Linen Cloth x2,Linen Thread,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Noct Brais +1"
        LeathercraftRecipes(nIndex, 3) = "28, Clothcraft (27)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Studded Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Dhalmel Leather,Iron Chain,Leather Highboots"
        LeathercraftRecipes(nIndex, 2) = "HQ: Strong Boots"
        LeathercraftRecipes(nIndex, 3) = "28"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Aiming Gloves"
        ' Aiming Gloves ends a three-step chain by text. Leather Gloves (8) appears in Studded
        ' Gloves (26), which appears here at 29, and each step names the previous row's column 0
        ' exactly.
        LeathercraftRecipes(nIndex, 1) = "Leather Ensorcellment (Key Item),Earth,Lambent Water Cell,Lambent Wind Cell,Studded Gloves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "29"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "San d'Orian Bandana"
        LeathercraftRecipes(nIndex, 1) = "Earth,Royal Footman's Bandana,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Kingdom Bandana"
        LeathercraftRecipes(nIndex, 3) = "29"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sandals"
        LeathercraftRecipes(nIndex, 1) = "Wind,Dhalmel Leather,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Mage's Sandals"
        LeathercraftRecipes(nIndex, 3) = "29"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Breath Mantle"
        LeathercraftRecipes(nIndex, 1) = "Ice,Dhalmel Mantle,Fragrant Dhalmel Hide"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "30"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Caliginous Wolf Hide"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Ice,Earth Anima,Light Anima,Water Anima,Wolf Hide"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "30"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Chocobo Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Scales,Dhalmel Leather x2,Grass Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rider's Boots"
        LeathercraftRecipes(nIndex, 3) = "30"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Errant Houppelande"
        LeathercraftRecipes(nIndex, 1) = "Earth,Gold Chain,Rainbow Cloth x2,Rainbow Thread,Ram Leather,Silk Cloth x2,Velvet Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Mahatma Houppelande"
        LeathercraftRecipes(nIndex, 3) = "30 (Sub), Clothcraft (96), Goldsmithing (50)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Studded Trousers"
        LeathercraftRecipes(nIndex, 1) = "Earth,Dhalmel Leather,Iron Chain,Leather Trousers"
        LeathercraftRecipes(nIndex, 2) = "HQ: Strong Trousers"
        LeathercraftRecipes(nIndex, 3) = "30"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Wicker Box"
        LeathercraftRecipes(nIndex, 1) = "Earth,Ram Leather,Rattan Lumber x3,Willow Lumber"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "30 (Sub), Woodworking (35)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Parchment"
        LeathercraftRecipes(nIndex, 1) = "Dark,Karakul Leather,Rolanberry"
        ' Three HQ tiers, HQ1 to HQ3, with counts x2, x3 and x4; splitting on "," gives three
        ' parts. Row 0 lists Parchment as an input, so a chain walk from row 0 reaches these two
        ' Parchment rows only by matching column 0.
        LeathercraftRecipes(nIndex, 2) = "HQ1: Parchment x2,HQ2: Parchment x3,HQ3: Parchment x4"
        LeathercraftRecipes(nIndex, 3) = "31"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Parchment"
        LeathercraftRecipes(nIndex, 1) = "Dark,Rolanberry,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ1: Parchment x2,HQ2: Parchment x3,HQ3: Parchment x4"
        LeathercraftRecipes(nIndex, 3) = "31"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "San d'Orian Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Royal Footman's Gloves,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Kingdom Gloves"
        LeathercraftRecipes(nIndex, 3) = "31"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Scorpion Mittens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Pugil Scales,Ram Leather,Scorpion Shell"
        LeathercraftRecipes(nIndex, 2) = "HQ: Scorpion Mittens +1"
        LeathercraftRecipes(nIndex, 3) = "31 (Sub), Bonecraft (63)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Scorpion Leggings"
        LeathercraftRecipes(nIndex, 1) = "Earth,Pugil Scales,Ram Leather x2,Scorpion Shell"
        LeathercraftRecipes(nIndex, 2) = "HQ: Scorpion Leggings +1"
        LeathercraftRecipes(nIndex, 3) = "32 (Sub), Bonecraft (65)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Scorpion Subligar"
        LeathercraftRecipes(nIndex, 1) = "Earth,Linen Cloth,Ram Leather,Scorpion Shell"
        LeathercraftRecipes(nIndex, 2) = "HQ: Scorpion Subligar +1"
        LeathercraftRecipes(nIndex, 3) = "32 (Sub), Bonecraft (67)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Studded Vest"
        LeathercraftRecipes(nIndex, 1) = "Earth,Dhalmel Leather,Iron Chain,Leather Vest,Ram Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Strong Vest"
        LeathercraftRecipes(nIndex, 3) = "32"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Field Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth,Dhalmel Leather,Ram Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Worker Gloves"
        LeathercraftRecipes(nIndex, 3) = "33"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "San d'Orian Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Royal Footman's Boots,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Kingdom Boots"
        LeathercraftRecipes(nIndex, 3) = "33"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Scorpion Harness"
        LeathercraftRecipes(nIndex, 1) = "Earth,Ram Leather x2,Scorpion Shell x2,Venomous Claw"
        LeathercraftRecipes(nIndex, 2) = "HQ: Scorpion Harness +1"
        LeathercraftRecipes(nIndex, 3) = "33 (Sub), Bonecraft (69)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Wolf Mantle"
        LeathercraftRecipes(nIndex, 1) = "Ice,Wolf Hide,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Wolf Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "33"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Errant Hat"
        LeathercraftRecipes(nIndex, 1) = "Earth,Pearl,Rainbow Thread,Ram Leather x2,Silk Cloth,Velvet Cloth x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Mahatma Hat"
        LeathercraftRecipes(nIndex, 3) = "34 (Sub), Clothcraft (92), Goldsmithing (21)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Shoes"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Cloth,Dhalmel Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Shoes +1"
        LeathercraftRecipes(nIndex, 3) = "34, Clothcraft (8)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bloody Ram Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Distilled Water,Earth Anima,Light Anima,Lightning Anima,Ram Skin,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "35"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Healing Vest"
        ' Healing Vest combines Studded Vest (32) and Vivio Sheep Leather (2). One row can refer
        ' to rows that are far apart in the array.
        LeathercraftRecipes(nIndex, 1) = "Earth,Studded Vest,Vivio Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "35"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Light Ram Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Distilled Water,Ice Anima,Light Anima,Lightning Anima,Ram Skin,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "35"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ram Leather"
        ' Ram Leather has leading number 35 here and 36 in a later row, and the two rows differ
        ' only in Windurstian Tea Leaves against Willow Log. The same column 0 text can carry
        ' different leading numbers, so a name does not fix a single number.
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Ram Skin,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "35"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ram Leather x3"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Distilled Water,Ram Skin x3,Tanning Vat,Windurstian Tea Leaves x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "35"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Rasetsu Hakama"
        LeathercraftRecipes(nIndex, 1) = "Earth,Darksteel Sheet,Raxa,Sheep Leather,Silk Thread,Tiger Leather,Velvet Cloth x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rasetsu Hakama +1"
        LeathercraftRecipes(nIndex, 3) = "35 (Sub), Clothcraft (97), Smithing (41)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "San d'Orian Trousers"
        LeathercraftRecipes(nIndex, 1) = "Earth,Royal Footman's Trousers,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Kingdom Trousers"
        LeathercraftRecipes(nIndex, 3) = "35"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Yasha Hakama"
        LeathercraftRecipes(nIndex, 1) = "Earth,Darksteel Sheet,Kejusu Satin,Sheep Leather,Silk Thread,Tiger Leather,Velvet Cloth x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Yasha Hakama +1"
        LeathercraftRecipes(nIndex, 3) = "35 (Sub), Clothcraft (96), Smithing (41)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bloody Ram Leather"
        ' Bloody Ram Leather splits across 35 and 36 the same way Ram Leather does. This copy,
        ' with Willow Log, is at 36 and sits after the rows at 35, so the ascending run is kept.
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Distilled Water,Earth Anima,Light Anima,Lightning Anima,Ram Skin,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "36"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Field Tunica"
        LeathercraftRecipes(nIndex, 1) = "Earth,Linen Cloth,Ram Leather,Sheep Leather,Wool Cloth x2,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Worker Tunica"
        LeathercraftRecipes(nIndex, 3) = "36 (Sub), Clothcraft (69)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Fragrant Ram Skin"
        ' Fragrant Ram Skin begins with Leather Ensorcellment and Water, like Fragrant Dhalmel
        ' Hide at 21. High Breath Mantle at 52 lists it as an input.
        LeathercraftRecipes(nIndex, 1) = "Leather Ensorcellment (Key Item),Water,Dark Anima,Earth Anima,Ram Skin,Wind Anima"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "36"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Invisible Mantle"
        LeathercraftRecipes(nIndex, 1) = "Ice,Caliginous Wolf Hide,Wolf Mantle"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "36"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Light Ram Leather"
        LeathercraftRecipes(nIndex, 1) = "Leather Purification (Key Item),Dark,Distilled Water,Ice Anima,Light Anima,Lightning Anima,Ram Skin,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "36"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ram Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Ram Skin,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "36"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Garish Pumps"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bloodthread x2,Scarlet Linen x2,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rubious Pumps"
        LeathercraftRecipes(nIndex, 3) = "37, Clothcraft (28)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Leather Gorget"
        LeathercraftRecipes(nIndex, 1) = "Earth,Grass Thread,Ram Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Leather Gorget +1"
        LeathercraftRecipes(nIndex, 3) = "37"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Magic Belt"
        LeathercraftRecipes(nIndex, 1) = "Wind,Mercury,Ram Leather,Toad Oil"
        LeathercraftRecipes(nIndex, 2) = "HQ: Magic Belt +1"
        LeathercraftRecipes(nIndex, 3) = "37"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sai"
        LeathercraftRecipes(nIndex, 1) = "Fire,Habu Skin,Silver Thread,Steel Ingot x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Sai +1"
        LeathercraftRecipes(nIndex, 3) = "37 (Sub), Smithing (61)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "San d'Orian Vest"
        LeathercraftRecipes(nIndex, 1) = "Earth,Royal Footman's Vest,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Kingdom Vest"
        LeathercraftRecipes(nIndex, 3) = "37"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Barone Gambieras"
        ' Barone Gambieras puts Goldsmithing (89) before Smithing (45). Its Buffalo Leather x2 is
        ' the column 0 text of rows at leading number 49, later in the array.
        LeathercraftRecipes(nIndex, 1) = "Fire,Buffalo Leather x2,Gold Ingot,Mercury,Orichalcum Sheet x2,Platinum Sheet"
        LeathercraftRecipes(nIndex, 2) = "HQ: Conte Gambieras"
        LeathercraftRecipes(nIndex, 3) = "38 (Sub), Goldsmithing (89), Smithing (45)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cuir Bandana"
        ' The Cuir rows (Bandana, Gloves, Highboots, Trousers, Bouilli) each start with Water and
        ' Beeswax, then one earlier leather item and Ram Leather. Cuir Highboots and Cuir Trousers
        ' are in turn inputs to many later rows.
        LeathercraftRecipes(nIndex, 1) = "Water,Beeswax,Leather Bandana,Ram Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Cuir Bandana +1"
        LeathercraftRecipes(nIndex, 3) = "38"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Darksteel Cap"
        LeathercraftRecipes(nIndex, 1) = "Earth,Darksteel Sheet,Tiger Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Darksteel Cap +1"
        LeathercraftRecipes(nIndex, 3) = "38 (Sub), Smithing (72)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Igqira Tiara"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Leather,Coral Fragment x3,Garnet,Manticore Hair"
        LeathercraftRecipes(nIndex, 2) = "HQ: Genie Tiara"
        LeathercraftRecipes(nIndex, 3) = "38 (Sub), Bonecraft (91)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Combat Caster's Shoes +1"
        LeathercraftRecipes(nIndex, 1) = "Earth,Combat Caster's Shoes,Dhalmel Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Combat Caster's Shoes +2"
        LeathercraftRecipes(nIndex, 3) = "39"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Laminated Ram Leather"
        LeathercraftRecipes(nIndex, 1) = "Earth,Animal Glue,Distilled Water,Ram Leather"
        ' Column 2 here repeats column 0 exactly: Laminated Ram Leather. Code must not assume that
        ' HQ text differs from the base text, for example when using both as separate keys.
        LeathercraftRecipes(nIndex, 2) = "HQ: Laminated Ram Leather"
        LeathercraftRecipes(nIndex, 3) = "39, Alchemy (8)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Wolf Gorget"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cotton Thread,Wolf Hide"
        LeathercraftRecipes(nIndex, 2) = "HQ: Wolf Gorget +1"
        LeathercraftRecipes(nIndex, 3) = "39"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cuir Gloves"
        LeathercraftRecipes(nIndex, 1) = "Water,Beeswax,Leather Gloves,Ram Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Cuir Gloves +1"
        LeathercraftRecipes(nIndex, 3) = "40"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Field Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Scales,Grass Cloth,Ram Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Worker Boots"
        LeathercraftRecipes(nIndex, 3) = "40"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Hosodachi"
        LeathercraftRecipes(nIndex, 1) = "Fire,Ash Lumber,Cermet Chunk,Iron Ingot x2,Raptor Skin,Silver Ingot,Silver Thread,Tama-Hagane"
        LeathercraftRecipes(nIndex, 2) = "HQ: Hosodachi +1"
        ' Names can contain hyphens, as Tama-Hagane does. Seven entries follow Fire, and splitting
        ' on commas keeps each hyphenated name as one entry.
        LeathercraftRecipes(nIndex, 3) = "40 (Sub), Goldsmithing (64), Alchemy (57)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Mist Pumps"
        ' Mist Pumps takes Garish Pumps and Smooth Sheep Leather, which are the column 0 texts of
        ' earlier rows at 37 and 2.
        LeathercraftRecipes(nIndex, 1) = "Earth,Garish Pumps,Smooth Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "40"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Zanbato"
        LeathercraftRecipes(nIndex, 1) = "Fire,Ash Lumber,Copper Ingot,Cotton Thread,Darksteel Ingot x2,Iron Ingot,Raptor Skin,Tama-Hagane"
        LeathercraftRecipes(nIndex, 2) = "HQ: Zanbato +1"
        ' Zanbato has Smithing (89) and Woodworking (?) after (Sub). A single row can mix a
        ' numeric pair with a question-mark pair, so each pair must be parsed on its own.
        LeathercraftRecipes(nIndex, 3) = "40 (Sub), Smithing (89), Woodworking (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Barbarian's Belt"
        LeathercraftRecipes(nIndex, 1) = "Water,Beastman Blood,Fiend Blood,Leather Belt"
        LeathercraftRecipes(nIndex, 2) = "HQ: Brave Belt"
        LeathercraftRecipes(nIndex, 3) = "41"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cursed Togi"
        LeathercraftRecipes(nIndex, 1) = "Wind,Ancient Lumber x2,Animal Glue,Divine Lumber x2,Hara-Ate,Tiger Leather,Urushi"
        ' Column 2 ends in -1 rather than +1. A trailing modifier can carry either sign, so code
        ' that extracts it must accept both.
        LeathercraftRecipes(nIndex, 2) = "HQ: Cursed Togi -1"
        LeathercraftRecipes(nIndex, 3) = "41 (Sub), Woodworking (99)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Darksteel Mittens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Darksteel Sheet,Tiger Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Darksteel Mittens +1"
        LeathercraftRecipes(nIndex, 3) = "41 (Sub), Smithing (73)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Rasetsu Jinpachi"
        LeathercraftRecipes(nIndex, 1) = "Wind,Darksteel Chain,Darksteel Sheet,Raxa,Tiger Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rasetsu Jinpachi +1"
        LeathercraftRecipes(nIndex, 3) = "41 (Sub), Clothcraft (91), Smithing (42)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Rasetsu Tekko"
        LeathercraftRecipes(nIndex, 1) = "Earth,Darksteel Sheet x2,Iron Chain,Linen Thread,Raxa,Tiger Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rasetsu Tekko +1"
        LeathercraftRecipes(nIndex, 3) = "41 (Sub), Clothcraft (95), Smithing (41)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "War Aketon"
        LeathercraftRecipes(nIndex, 1) = "Earth,Gold Ingot,Gold Thread,Saruta Cotton x2,Tiger Leather x2,Velvet Cloth x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: War Aketon +1"
        LeathercraftRecipes(nIndex, 3) = "41 (Sub), Clothcraft (86), Goldsmithing (51)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Yasha Sune-Ate"
        LeathercraftRecipes(nIndex, 1) = "Wind,Darksteel Sheet,Kejusu Satin,Silk Thread,Tiger Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Yasha Sune-Ate +1"
        LeathercraftRecipes(nIndex, 3) = "41 (Sub), Clothcraft (92), Smithing (44)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Yasha Tekko"
        LeathercraftRecipes(nIndex, 1) = "Earth,Darksteel Chain,Darksteel Sheet x2,Kejusu Satin,Linen Thread,Tiger Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Yasha Tekko +1"
        LeathercraftRecipes(nIndex, 3) = "41 (Sub), Clothcraft (94), Smithing (41)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cuir Highboots"
        LeathercraftRecipes(nIndex, 1) = "Water,Beeswax,Leather Highboots,Ram Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Cuir Highboots +1"
        LeathercraftRecipes(nIndex, 3) = "42"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Darksteel Subligar"
        LeathercraftRecipes(nIndex, 1) = "Earth,Darksteel Sheet,Linen Cloth,Tiger Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Darksteel Subligar +1"
        LeathercraftRecipes(nIndex, 3) = "42 (Sub), Smithing (74)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Rasetsu Sune-Ate"
        LeathercraftRecipes(nIndex, 1) = "Wind,Darksteel Sheet,Raxa,Silk Thread,Tiger Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rasetsu Sune-Ate +1"
        LeathercraftRecipes(nIndex, 3) = "43 (Sub), Clothcraft (92), Smithing (41)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Waistbelt"
        LeathercraftRecipes(nIndex, 1) = "Wind,Grass Thread,Ram Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Waistbelt +1"
        LeathercraftRecipes(nIndex, 3) = "43"

        nIndex += 1
        ' This is the first of four rows at 44 (Acrobat's, Runner's, Samsonian and Tough Belt).
        ' Each combines Barbarian's Belt from 41 with one of the four Bugard Leather variants
        ' written at 24. Cuir Trousers sits among them, so the group is not contiguous.
        LeathercraftRecipes(nIndex, 0) = "Acrobat's Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Barbarian's Belt,Glossy Bugard Leather"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "44"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cuir Trousers"
        LeathercraftRecipes(nIndex, 1) = "Water,Beeswax,Leather Trousers,Ram Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Cuir Trousers +1"
        LeathercraftRecipes(nIndex, 3) = "44"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Runner's Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Barbarian's Belt,Soft Bugard Leather"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "44"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Samsonian Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Barbarian's Belt,Rugged Bugard Leather"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "44"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tough Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Barbarian's Belt,Tough Bugard Leather"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "44"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Chocobo Jack Coat"
        LeathercraftRecipes(nIndex, 1) = "Earth,Linen Cloth,Ram Leather x2,Sheep Leather,Wool Cloth,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rider's Jack Coat"
        LeathercraftRecipes(nIndex, 3) = "45, Clothcraft (27)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dragon Leggings"
        LeathercraftRecipes(nIndex, 1) = "Earth,Buffalo Leather x2,Dragon Bone,Wyvern Scales"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dragon Leggings +1"
        LeathercraftRecipes(nIndex, 3) = "45 (Sub), Bonecraft (96)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Powder Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cuir Highboots,Tough Dhalmel Leather"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "45"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sipahi Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Karakul Leather,Marid Leather x2,Mythril Sheet x3,Wamoura Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Abtal Boots"
        LeathercraftRecipes(nIndex, 3) = "45 (Sub), Goldsmithing (76), Clothcraft (?)"

        nIndex += 1
        ' Row 200: 200 increments come before this block, 139 of them after Carapace Harness at
        ' row 61. Column 3 is 45, Clothcraft (?), a question-mark pair without (Sub).
        LeathercraftRecipes(nIndex, 0) = "Tarasque Mitts"
        LeathercraftRecipes(nIndex, 1) = "Earth,Grass Thread x2,Saruta Cotton,Tarasque Skin x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Tarasque Mitts +1"
        LeathercraftRecipes(nIndex, 3) = "45, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coral Subligar"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Leather,Coral Fragment,Linen Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Merman's Subligar"
        LeathercraftRecipes(nIndex, 3) = "46 (Sub), Bonecraft (72)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cuir Bouilli"
        LeathercraftRecipes(nIndex, 1) = "Water,Beeswax,Leather Vest,Ram Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Cuir Bouilli +1"
        LeathercraftRecipes(nIndex, 3) = "46"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Haste Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Light Ram Leather,Waistbelt"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "46"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Narasimha Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Narasimha Hide,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "46"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Royal Knight's Belt +1"
        ' Here column 0 itself carries +1 and column 2 carries +2, so a +N suffix can appear in
        ' column 0 as well as column 2. The input is the same name without any suffix.
        LeathercraftRecipes(nIndex, 1) = "Earth,Ram Leather,Royal Knight's Belt"
        LeathercraftRecipes(nIndex, 2) = "HQ: Royal Knight's Belt +2"
        LeathercraftRecipes(nIndex, 3) = "46"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Yasha Samue"
        LeathercraftRecipes(nIndex, 1) = "Earth,Darksteel Sheet,Kejusu Satin x2,Rainbow Thread,Steel Sheet,Tiger Leather x2,Velvet Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Yasha Samue +1"
        LeathercraftRecipes(nIndex, 3) = "46 (Sub), Clothcraft (97), Smithing (51)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Narasimha Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Narasimha Hide,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "47"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coral Mittens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Leather,Coral Fragment,Wyvern Scales"
        LeathercraftRecipes(nIndex, 2) = "HQ: Merman's Mittens"
        LeathercraftRecipes(nIndex, 3) = "48 (Sub), Bonecraft (74)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Corsette"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Whisker,Dhalmel Leather,Scarlet Ribbon,Silk Cloth,Waistbelt"
        LeathercraftRecipes(nIndex, 2) = "HQ: Corsette +1"
        LeathercraftRecipes(nIndex, 3) = "48"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Rasetsu Samue"
        LeathercraftRecipes(nIndex, 1) = "Earth,Darksteel Sheet,Rainbow Thread,Raxa x2,Steel Sheet,Tiger Leather x2,Velvet Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Rasetsu Samue +1"
        LeathercraftRecipes(nIndex, 3) = "48 (Sub), Clothcraft (99), Smithing (52)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Buffalo Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Buffalo Hide,Distilled Water,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "49"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Buffalo Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Buffalo Hide,Distilled Water,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "49"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Buffalo Leather x3"
        ' Buffalo Leather repeats the three-row pattern: two single rows that differ in Willow Log
        ' against Windurstian Tea Leaves, then a tripled row with the Tanning key item and x3 in
        ' column 0.
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Buffalo Hide x3,Distilled Water,Tanning Vat,Windurstian Tea Leaves x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "49"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ram Mantle"
        LeathercraftRecipes(nIndex, 1) = "Ice,Ram Skin,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Ram Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "49"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Narasimha's Cesti"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cesti,Narasimha Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Vishnu's Cesti"
        LeathercraftRecipes(nIndex, 3) = "50"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Yagudo Headgear"
        LeathercraftRecipes(nIndex, 1) = "Earth,Black Pearl x2,Bugard Tusk,Cockatrice Skin,Wool Thread,Yagudo Cutting,Yagudo Feather x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "50 (Sub), Clothcraft (80), Bonecraft (55)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cursed Dalmatica"
        LeathercraftRecipes(nIndex, 1) = "Earth,Behemoth Leather,Gold Chain,Gold Thread,Rainbow Cloth,Ram Leather,Siren's Macrame,Velvet Cloth x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Cursed Dalmatica -1"
        LeathercraftRecipes(nIndex, 3) = "51 (Sub), Clothcraft (100)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Frigid Skin"
        LeathercraftRecipes(nIndex, 1) = "Leather Ensorcellment (Key Item),Dark,Dark Anima,Ice Anima x2,Raptor Skin"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "51"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Leather Shield"
        LeathercraftRecipes(nIndex, 1) = "Earth,Lauan Shield,Ram Leather,Raptor Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Leather Shield +1"
        LeathercraftRecipes(nIndex, 3) = "51"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "High Breath Mantle"
        ' High Breath Mantle pairs Fragrant Ram Skin (36) with Ram Mantle (49), the same shape as
        ' Breath Mantle at 30.
        LeathercraftRecipes(nIndex, 1) = "Ice,Fragrant Ram Skin,Ram Mantle"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "52"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Himantes"
        LeathercraftRecipes(nIndex, 1) = "Earth,Lizard Cesti,Raptor Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Himantes +1"
        LeathercraftRecipes(nIndex, 3) = "52"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Moblin Sheep Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Moblin Sheepskin,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "52"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Moblin Sheep Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Moblin Sheepskin,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "52"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Moblin Sheep Leather x3"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Distilled Water,Moblin Sheepskin x3,Tanning Vat,Windurstian Tea Leaves x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "52"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dragon Subligar"
        LeathercraftRecipes(nIndex, 1) = "Earth,Buffalo Leather,Dragon Bone,Sarcenet Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dragon Subligar +1"
        LeathercraftRecipes(nIndex, 3) = "53 (Sub), Bonecraft (92)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Laminated Buffalo Leather"
        LeathercraftRecipes(nIndex, 1) = "Earth,Animal Glue,Buffalo Leather,Distilled Water"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "53, Alchemy (9)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Raptor Mantle"
        LeathercraftRecipes(nIndex, 1) = "Earth,Grass Thread,Raptor Skin x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dino Mantle"
        LeathercraftRecipes(nIndex, 3) = "53"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Moblin Sheep Wool"
        LeathercraftRecipes(nIndex, 1) = "Wind,Moblin Sheepskin x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "54"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Raptor Trousers"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cuir Trousers,Raptor Skin x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dino Trousers"
        LeathercraftRecipes(nIndex, 3) = "54"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Raptor Ledelsens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cuir Highboots,Mythril Sheet,Raptor Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dino Ledelsens"
        LeathercraftRecipes(nIndex, 3) = "55, Goldsmithing (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Crow Gaiters"
        LeathercraftRecipes(nIndex, 1) = "Earth,Gold Thread,Ram Leather,Sheep Leather,Tiger Leather,Velvet Cloth x3"
        LeathercraftRecipes(nIndex, 2) = "HQ: Raven Gaiters"
        LeathercraftRecipes(nIndex, 3) = "56, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Raptor Helm"
        LeathercraftRecipes(nIndex, 1) = "Earth,Iron Sheet,Raptor Skin x2,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dino Helm"
        LeathercraftRecipes(nIndex, 3) = "56, Smithing (28)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Royal Squire's Shield +1"
        LeathercraftRecipes(nIndex, 1) = "Earth,Ram Leather,Royal Squire's Shield"
        LeathercraftRecipes(nIndex, 2) = "HQ: Royal Squire's Shield +2"
        LeathercraftRecipes(nIndex, 3) = "56"

        nIndex += 1
        ' Brigandine appears twice, here at 57 and again at 59 with a completely different list. A
        ' lookup by column 0 returns both rows, and they do not share a leading number.
        LeathercraftRecipes(nIndex, 0) = "Brigandine"
        LeathercraftRecipes(nIndex, 1) = "Earth,Brass Scales,Gold Sheet,Lizard Jerkin,Mythril Sheet,Ram Leather,Velvet Cloth x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Brigandine +1"
        LeathercraftRecipes(nIndex, 3) = "57, Goldsmithing (50), Clothcraft (48)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Desert Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Scales,Sheep Leather x2,Yowie Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Desert Boots +1"
        LeathercraftRecipes(nIndex, 3) = "57"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ice Trousers"
        LeathercraftRecipes(nIndex, 1) = "Earth,Frigid Skin,Raptor Trousers"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "57"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Raptor Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cuir Gloves,Raptor Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dino Gloves"
        LeathercraftRecipes(nIndex, 3) = "57"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Catoblepas Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Catoblepas Hide,Distilled Water,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "58"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Catoblepas Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Catoblepas Hide,Distilled Water,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "58"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Catoblepas Leather x3"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Catoblepas Hide x3,Distilled Water,Tanning Vat,Windurstian Tea Leaves x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "58"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Raptor Jerkin"
        LeathercraftRecipes(nIndex, 1) = "Earth,Raptor Skin x2,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dino Jerkin"
        LeathercraftRecipes(nIndex, 3) = "58"

        nIndex += 1
        ' This second Brigandine row has Smithing (50) and Clothcraft (38), where the first has
        ' Goldsmithing (50) and Clothcraft (48), yet both carry the same HQ text, Brigandine +1.
        LeathercraftRecipes(nIndex, 0) = "Brigandine"
        LeathercraftRecipes(nIndex, 1) = "Earth,Darksteel Sheet x2,Iron Chain,Linen Cloth,Sheep Leather,Tiger Leather,Velvet Cloth,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Brigandine +1"
        LeathercraftRecipes(nIndex, 3) = "59, Smithing (50), Clothcraft (38)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Demon's Harness"
        LeathercraftRecipes(nIndex, 1) = "Earth,Behemoth Leather x2,Demon Skull x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Demon's Harness +1"
        LeathercraftRecipes(nIndex, 3) = "59 (Sub), Bonecraft (90)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Moccasins"
        LeathercraftRecipes(nIndex, 1) = "Earth,Dhalmel Leather,Linen Cloth,Raptor Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Moccasins +1"
        LeathercraftRecipes(nIndex, 3) = "59, Clothcraft (8)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Amemet Mantle"
        LeathercraftRecipes(nIndex, 1) = "Earth,Amemet Skin,Grass Thread,Lizard Molt"
        LeathercraftRecipes(nIndex, 2) = "HQ: Amemet Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "60"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Blizzard Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Frigid Skin,Raptor Gloves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "60"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tiger Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Tiger Hide,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "61"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tiger Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Tiger Hide,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "61"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tiger Leather x3"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Distilled Water,Tanning Vat,Tiger Hide x3,Windurstian Tea Leaves x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "61"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Hard Leather Ring"
        LeathercraftRecipes(nIndex, 1) = "Wind,Tiger Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Tiger Ring"
        LeathercraftRecipes(nIndex, 3) = "62"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Premium Bag"
        ' Premium Bag lists seven items after Earth, including Moblin Sheep Leather and Moblin
        ' Sheep Wool from rows at 52 and 54. Its column 3 mixes a numeric pair with a
        ' question-mark pair.
        LeathercraftRecipes(nIndex, 1) = "Earth,Bugard Leather,Gold Thread,Moblin Sheep Leather,Moblin Sheep Wool,Platinum Ingot,Rainbow Cloth,Rainbow Thread"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "62, Goldsmithing (54), Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Beak Mantle"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cockatrice Skin x2,Grass Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Beak Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "63"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Crow Hose"
        LeathercraftRecipes(nIndex, 1) = "Earth,Gold Thread,Sheep Leather,Tiger Leather x2,Velvet Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Raven Hose"
        LeathercraftRecipes(nIndex, 3) = "63, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Beak Trousers"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cockatrice Skin x2,Cuir Trousers"
        LeathercraftRecipes(nIndex, 2) = "HQ: Beak Trousers +1"
        LeathercraftRecipes(nIndex, 3) = "64"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Jaridah Khud"
        LeathercraftRecipes(nIndex, 1) = "Earth,Karakul Cloth,Karakul Leather,Marid Hair,Marid Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Akinji Khud"
        LeathercraftRecipes(nIndex, 3) = "64, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Beak Ledelsens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cockatrice Skin,Cuir Highboots,Mythril Sheet"
        LeathercraftRecipes(nIndex, 2) = "HQ: Beak Ledelsens +1"
        LeathercraftRecipes(nIndex, 3) = "65, Goldsmithing (28)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Chammy"
        LeathercraftRecipes(nIndex, 1) = "Dark,Clot Plasma,Distilled Water,Sheepskin,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        ' Sheep Chammy appears at 65 with Alchemy (43) and at 66 with Alchemy (34). The same
        ' column 0 text can carry different pairs as well as different leading numbers.
        LeathercraftRecipes(nIndex, 3) = "65, Alchemy (43)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Battle Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Iron Scales,Ram Leather x2,Tiger Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Battle Boots +1"
        LeathercraftRecipes(nIndex, 3) = "66"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Jaridah Peti"
        LeathercraftRecipes(nIndex, 1) = "Earth,Brass Chain,Darksteel Chain,Karakul Cloth,Karakul Leather,Marid Leather,Steel Ingot,Steel Sheet,Velvet Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Akinji Peti"
        LeathercraftRecipes(nIndex, 3) = "66, Clothcraft (?), Smithing (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Chammy"
        LeathercraftRecipes(nIndex, 1) = "Dark,Clot Plasma,Distilled Water,Sheepskin,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "66, Alchemy (34)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Beak Helm"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cockatrice Skin x2,Iron Sheet,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Beak Helm +1"
        LeathercraftRecipes(nIndex, 3) = "67, Smithing (28)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "White Mouton"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Ram Skin,Shell Powder x2,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "67"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "White Mouton"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Ram Skin,Shell Powder x2,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "67"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Beak Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cockatrice Skin,Cuir Gloves"
        LeathercraftRecipes(nIndex, 2) = "HQ: Beak Gloves +1"
        LeathercraftRecipes(nIndex, 3) = "68"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Hoplon"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bronze Sheet,Chestnut Lumber,Ram Leather,Walnut Lumber"
        LeathercraftRecipes(nIndex, 2) = "HQ: Hoplon +1"
        LeathercraftRecipes(nIndex, 3) = "68, Woodworking (50), Smithing (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Beak Jerkin"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cockatrice Skin x2,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Beak Jerkin +1"
        LeathercraftRecipes(nIndex, 3) = "69"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Byrnie"
        LeathercraftRecipes(nIndex, 1) = "Earth,Behemoth Leather,Darksteel Sheet,Dhalmel Leather,Ram Leather,Silver Mail,Tiger Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Byrnie +1"
        LeathercraftRecipes(nIndex, 3) = "69, Smithing (44)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Behemoth Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Behemoth Hide,Distilled Water,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "70"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Behemoth Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Behemoth Hide,Distilled Water,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "70"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Behemoth Leather x3"
        ' The tripled Behemoth Leather row keeps x3 in column 0. The Coeurl, Ovinnik, Manta,
        ' Manticore, Griffon and Amaltheia tanning rows further down do not.
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Behemoth Hide x3,Distilled Water,Tanning Vat,Windurstian Tea Leaves x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "70"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Behemoth Mantle"
        LeathercraftRecipes(nIndex, 1) = "Ice,Behemoth Hide,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Behemoth Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "70"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Black Cotehardie"
        LeathercraftRecipes(nIndex, 1) = "Earth,Beak Jerkin,Black Ink,Fiend Blood,Malboro Fiber,Mistletoe,Ram Leather,Tiger Leather,Velvet Robe"
        LeathercraftRecipes(nIndex, 2) = "HQ: Flora Cotehardie"
        LeathercraftRecipes(nIndex, 3) = "70, Alchemy (46), Clothcraft (41)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coeurl Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Coeurl Hide,Distilled Water,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "71"

        nIndex += 1
        ' Unlike the earlier tripled rows, this key-item form keeps plain Coeurl Leather in column
        ' 0 even though column 1 holds x3 counts. A row's form cannot be told from column 0 alone.
        ' All four Coeurl Leather rows are at 71.
        LeathercraftRecipes(nIndex, 0) = "Coeurl Leather"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Coeurl Hide x3,Distilled Water,Willow Log x3,Tanning Vat"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "71"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coeurl Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Coeurl Hide,Distilled Water,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "71"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coeurl Leather"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Coeurl Hide x3,Distilled Water,Windurstian Tea Leaves x3,Tanning Vat"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "71"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Pigaches"
        ' Column 1 here is not in alphabetical order: Sheep Leather comes before Gold Thread. To
        ' compare two lists, treat them as sets of entries rather than whole strings.
        LeathercraftRecipes(nIndex, 1) = "Earth,Sheep Leather,Gold Thread x2,Silk Cloth x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Pigaches +1"
        LeathercraftRecipes(nIndex, 3) = "71, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Spartan Hoplon"
        LeathercraftRecipes(nIndex, 1) = "Earth,Bloody Ram Leather,Hoplon"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "71"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coeurl Cesti"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Leather,Cesti"
        LeathercraftRecipes(nIndex, 2) = "HQ: Torama Cesti"
        LeathercraftRecipes(nIndex, 3) = "72"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ovinnik Leather"
        ' Ovinnik Leather has four rows at 72. The two key-item rows come first here, unlike the
        ' alternating Coeurl Leather rows, so the order of rows that share a name carries no
        ' meaning.
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Ovinnik Hide x3,Distilled Water,Willow Log x3,Tanning Vat"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "72"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ovinnik Leather"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Ovinnik Hide x3,Distilled Water,Windurstian Tea Leaves x3,Tanning Vat"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "72"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ovinnik Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Ovinnik Hide,Distilled Water,Willow Log"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "72"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ovinnik Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Ovinnik Hide,Distilled Water,Windurstian Tea Leaves"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "72"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Swordbelt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tiger Leather x2,Iron Chain"
        LeathercraftRecipes(nIndex, 2) = "HQ: Swordbelt +1"
        LeathercraftRecipes(nIndex, 3) = "72"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Battle Hose"
        LeathercraftRecipes(nIndex, 1) = "Earth,Velvet Cloth,Gold Thread,Tiger Leather x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "73, Clothcraft (73)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Manta Leather"
        ' Here Tanning Vat and the tea leaves come before Distilled Water, and Manta Skin x3 is
        ' last. Apart from the key item and the leading word, entries have no fixed position.
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Tanning Vat,Windurstian Tea Leaves x3,Distilled Water,Manta Skin x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "73"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Manta Leather"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Tanning Vat,Willow Log x3,Distilled Water,Manta Skin x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "73"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Manta Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Windurstian Tea Leaves,Distilled Water,Manta Skin"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "73"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Manta Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Willow Log,Distilled Water,Manta Skin"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "73"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Lamia Mantle"
        LeathercraftRecipes(nIndex, 1) = "Earth,Manta Skin,Lamia Skin,Mohbwa Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Lamia Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "74"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tiger Trousers"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tiger Leather x2,Cuir Trousers"
        LeathercraftRecipes(nIndex, 2) = "HQ: Feral Trousers"
        LeathercraftRecipes(nIndex, 3) = "74"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tiger Ledelsens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tiger Leather,Cuir Highboots,Mythril Sheet"
        LeathercraftRecipes(nIndex, 2) = "HQ: Feral Ledelsens"
        LeathercraftRecipes(nIndex, 3) = "75, Goldsmithing (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tiger Mantle"
        ' Tiger Mantle (75) is an input to Black Mantle (78) a few rows later, so short chains
        ' also occur within nearby leading numbers.
        LeathercraftRecipes(nIndex, 1) = "Ice,Wool Thread,Tiger Hide"
        LeathercraftRecipes(nIndex, 2) = "HQ: Feral Mantle"
        LeathercraftRecipes(nIndex, 3) = "75"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Silk Pumps"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tiger Leather,Gold Thread,Raptor Skin,Silk Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Silk Pumps +1"
        LeathercraftRecipes(nIndex, 3) = "76"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Adargas"
        LeathercraftRecipes(nIndex, 1) = "Fire,Steel Ingot x2,Oak Lumber,Gold Ingot,Rheiyoh Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Adargas +1"
        LeathercraftRecipes(nIndex, 3) = "77, Goldsmithing (?), Smithing (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tiger Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Cuir Gloves,Tiger Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Feral Gloves"
        LeathercraftRecipes(nIndex, 3) = "77"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Black Mantle"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tiger Mantle,Tiger Leather,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Black Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "78"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tiger Helm"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tiger Leather,Sheep Leather,Darksteel Sheet"
        LeathercraftRecipes(nIndex, 2) = "HQ: Feral Helm"
        LeathercraftRecipes(nIndex, 3) = "78"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Yellow Mouton"
        ' Even Distilled Water can carry a count (x2). The two Yellow Mouton rows again differ
        ' only in Windurstian Tea Leaves against Willow Log.
        LeathercraftRecipes(nIndex, 1) = "Dark,Windurstian Tea Leaves,Ram Skin,Orpiment x2,Distilled Water x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "78"

        nIndex += 1
        ' Row 300: 239 blocks after row 61. It is the second Yellow Mouton row.
        LeathercraftRecipes(nIndex, 0) = "Yellow Mouton"
        LeathercraftRecipes(nIndex, 1) = "Dark,Willow Log,Ram Skin,Orpiment x2,Distilled Water x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "78"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coeurl Gorget"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Hide,Cotton Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Torama Gorget"
        LeathercraftRecipes(nIndex, 3) = "79"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tiger Jerkin"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tiger Leather x2,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Feral Jerkin"
        LeathercraftRecipes(nIndex, 3) = "79"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Manticore Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Willow Log,Manticore Hide"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "80"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Manticore Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Windurstian Tea Leaves,Manticore Hide"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "80"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Manticore Leather"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Distilled Water,Willow Log x3,Manticore Hide x3,Tanning Vat"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "80"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Manticore Leather"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Distilled Water,Windurstian Tea Leaves x3,Manticore Hide x3,Tanning Vat"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "80"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Noble's Pumps"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tiger Leather,Rainbow Cloth,Velvet Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Aristocrat's Pumps"
        LeathercraftRecipes(nIndex, 3) = "81, Clothcraft (?)"

        nIndex += 1
        ' Tropical Punches takes Fruit Punches, which is not the column 0 text of any row here, so
        ' not every input has a row that names it in column 0.
        LeathercraftRecipes(nIndex, 0) = "Tropical Punches"
        LeathercraftRecipes(nIndex, 1) = "Earth,Sheep Leather,Fruit Punches"
        LeathercraftRecipes(nIndex, 2) = "HQ: Tropical Punches +1"
        LeathercraftRecipes(nIndex, 3) = "81"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Behemoth Cesti"
        LeathercraftRecipes(nIndex, 1) = "Earth,Behemoth Leather,Cesti"
        LeathercraftRecipes(nIndex, 2) = "HQ: Behemoth Cesti +1"
        LeathercraftRecipes(nIndex, 3) = "82"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Nomad's Mantle"
        LeathercraftRecipes(nIndex, 1) = "Earth,Traveler's Mantle,Rabbit Hide"
        LeathercraftRecipes(nIndex, 2) = "HQ: Nomad's Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "82"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Air Solea"
        LeathercraftRecipes(nIndex, 1) = "Wind,Light Soleas,Lizard Molt"
        LeathercraftRecipes(nIndex, 2) = "HQ: Air Solea +1"
        LeathercraftRecipes(nIndex, 3) = "83"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Blue Cotehardie"
        LeathercraftRecipes(nIndex, 1) = "Earth,Mistletoe,Fiend Blood,Beetle Blood,Ram Leather,Tiger Leather,Malboro Fiber,Velvet Robe,Beak Jerkin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Blue Cotehardie +1"
        LeathercraftRecipes(nIndex, 3) = "83, Alchemy (46), Clothcraft (41)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coeurl Trousers"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Leather x2,Cuir Trousers"
        LeathercraftRecipes(nIndex, 2) = "HQ: Torama Trousers"
        LeathercraftRecipes(nIndex, 3) = "83"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coeurl Ledelsens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Leather,Cuir Highboots,Mythril Sheet"
        LeathercraftRecipes(nIndex, 2) = "HQ: Torama Ledelsens"
        LeathercraftRecipes(nIndex, 3) = "84"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Empowering Mantle"
        LeathercraftRecipes(nIndex, 1) = "Earth,Enhancing Mantle,Lizard Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Empowering Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "84"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "War Beret"
        LeathercraftRecipes(nIndex, 1) = "Earth,Giant Bird Plume,Gold Thread,Tiger Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: War Beret +1"
        LeathercraftRecipes(nIndex, 3) = "84, Clothcraft (55)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Wise Braconi"
        LeathercraftRecipes(nIndex, 1) = "Earth,Eltoro Leather,Eft Skin,Velvet Cloth x2,Silver Thread x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Wise Braconi +1"
        LeathercraftRecipes(nIndex, 3) = "84, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Wise Pigaches"
        LeathercraftRecipes(nIndex, 1) = "Earth,Gold Thread,Velvet Cloth,Sheep Leather,Eltoro Leather,Tiger Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Wise Pigaches +1"
        LeathercraftRecipes(nIndex, 3) = "84, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coeurl Mantle"
        LeathercraftRecipes(nIndex, 1) = "Ice,Wool Thread,Coeurl Hide"
        LeathercraftRecipes(nIndex, 2) = "HQ: Torama Mantle"
        LeathercraftRecipes(nIndex, 3) = "85"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Goblin Coif"
        LeathercraftRecipes(nIndex, 1) = "Earth,Goblin Cutting,Artificial Lens x2,Linen Cloth,Steel Sheet,Moblin Thread,Undead Skin,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "85, Smithing (37), Clothcraft (23)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Northern Jerkin"
        LeathercraftRecipes(nIndex, 1) = "Earth,Undead Skin,Tiger Jerkin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Tundra Jerkin"
        LeathercraftRecipes(nIndex, 3) = "85"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cavalier's Mantle"
        LeathercraftRecipes(nIndex, 1) = "Ice,Sentinel's Mantle,Wolf Hide"
        LeathercraftRecipes(nIndex, 2) = "HQ: Cavalier's Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "86"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Shadow Bow"
        LeathercraftRecipes(nIndex, 1) = "Earth,Assassin's Bow,Ram Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Shadow Bow +1"
        LeathercraftRecipes(nIndex, 3) = "86"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tariqah"
        ' The input text Tariqah -1 carries a signed suffix. Names in column 1 can end in a minus
        ' modifier as well as an x count, and a parser must keep -1 as part of the name.
        LeathercraftRecipes(nIndex, 1) = "Earth,Tariqah -1,Marid Hair,Marid Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Tariqah +1"
        LeathercraftRecipes(nIndex, 3) = "86"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coeurl Mask"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Leather x2,Faceguard"
        LeathercraftRecipes(nIndex, 2) = "HQ: Torama Mask"
        LeathercraftRecipes(nIndex, 3) = "87"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Gaia Mantle"
        LeathercraftRecipes(nIndex, 1) = "Earth,Earth Mantle,Cockatrice Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Gaia Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "87"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ogre Gloves"
        ' Ogre Gloves at 87 takes Coeurl Gloves, which is the column 0 text of a row at 88, later
        ' in the array. Ogre Jerkin, Ledelsens, Mask and Trousers at 90 each also take Manticore
        ' Leather plus a Coeurl item.
        LeathercraftRecipes(nIndex, 1) = "Earth,Manticore Leather,Coeurl Gloves"
        LeathercraftRecipes(nIndex, 2) = "HQ: Ogre Gloves +1"
        LeathercraftRecipes(nIndex, 3) = "87"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "War Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Leather,Tiger Leather x2,Gold Chain"
        LeathercraftRecipes(nIndex, 2) = "HQ: War Boots +1"
        LeathercraftRecipes(nIndex, 3) = "87"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Aurora Mantle"
        LeathercraftRecipes(nIndex, 1) = "Ice,Tiger Hide,Tundra Mantle"
        LeathercraftRecipes(nIndex, 2) = "HQ: Aurora Mantle +1"
        LeathercraftRecipes(nIndex, 3) = "88"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Chasuble"
        LeathercraftRecipes(nIndex, 1) = "Earth,Eltoro Leather x2,Eft Skin,Manticore Leather,Velvet Cloth,Silver Thread,Platinum Ingot"
        LeathercraftRecipes(nIndex, 2) = "HQ: Chasuble +1"
        LeathercraftRecipes(nIndex, 3) = "88, Clothcraft (?), Goldsmithing (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coeurl Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Leather,Cuir Gloves"
        LeathercraftRecipes(nIndex, 2) = "HQ: Torama Gloves"
        LeathercraftRecipes(nIndex, 3) = "88"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Wise Cap"
        LeathercraftRecipes(nIndex, 1) = "Earth,Eltoro Leather,Manticore Leather,Silk Cloth,Velvet Cloth,Silver Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Wise Cap +1"
        LeathercraftRecipes(nIndex, 3) = "88, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Coeurl Jerkin"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Leather x2,Sheep Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Torama Jerkin"
        LeathercraftRecipes(nIndex, 3) = "89"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Winged Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Lizard Skin,Leaping Boots"
        LeathercraftRecipes(nIndex, 2) = "HQ: Winged Boots +1"
        LeathercraftRecipes(nIndex, 3) = "89"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Wise Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Leather Gloves,Eltoro Leather,Saruta Cotton,Silver Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Wise Gloves +1"
        LeathercraftRecipes(nIndex, 3) = "89, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Barone Cosciales"
        LeathercraftRecipes(nIndex, 1) = "Earth,High-Quality Bugard Skin,Buffalo Leather x2,Sarcenet Cloth,Silk Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Conte Cosciales"
        LeathercraftRecipes(nIndex, 3) = "90, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Koenigs Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Manticore Leather x2,Gold Chain"
        LeathercraftRecipes(nIndex, 2) = "HQ: Kaiser Belt"
        LeathercraftRecipes(nIndex, 3) = "90"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ogre Jerkin"
        LeathercraftRecipes(nIndex, 1) = "Earth,Manticore Leather,Coeurl Jerkin,Undead Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Ogre Jerkin +1"
        LeathercraftRecipes(nIndex, 3) = "90"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ogre Ledelsens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Manticore Leather,Coeurl Ledelsens"
        LeathercraftRecipes(nIndex, 2) = "HQ: Ogre Ledelsens +1"
        LeathercraftRecipes(nIndex, 3) = "90"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ogre Mask"
        LeathercraftRecipes(nIndex, 1) = "Earth,Manticore Leather,Coeurl Mask"
        LeathercraftRecipes(nIndex, 2) = "HQ: Ogre Mask +1"
        LeathercraftRecipes(nIndex, 3) = "90"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ogre Trousers"
        LeathercraftRecipes(nIndex, 1) = "Earth,Manticore Leather,Coeurl Trousers"
        LeathercraftRecipes(nIndex, 2) = "HQ: Ogre Trousers +1"
        LeathercraftRecipes(nIndex, 3) = "90"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sniper's Ring"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tiger Leather,Archer's Ring"
        LeathercraftRecipes(nIndex, 2) = "HQ: Sniper's Ring +1"
        LeathercraftRecipes(nIndex, 3) = "90"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sonic Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Ram Leather,Speed Belt"
        LeathercraftRecipes(nIndex, 2) = "HQ: Sonic Belt +1"
        LeathercraftRecipes(nIndex, 3) = "90"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bison Wristbands"
        LeathercraftRecipes(nIndex, 1) = "Earth,Manticore Leather x2,Manticore Hair x2,Buffalo Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Brave's Wristbands"
        LeathercraftRecipes(nIndex, 3) = "91, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Errant Pigaches"
        LeathercraftRecipes(nIndex, 1) = "Earth,Ram Leather,Rainbow Thread,Undead Skin,Velvet Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Mahatma Pigaches"
        LeathercraftRecipes(nIndex, 3) = "91, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sipahi Jawshan"
        LeathercraftRecipes(nIndex, 1) = "Earth,Mythril Sheet,Steel Sheet,Gold Chain,Silk Cloth,Karakul Leather,Marid Leather,Wamoura Cloth"
        LeathercraftRecipes(nIndex, 2) = "HQ: Abtal Jawshan"
        LeathercraftRecipes(nIndex, 3) = "91, Clothcraft (?), Goldsmithing (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cursed Pumps"
        LeathercraftRecipes(nIndex, 1) = "Earth,Manticore Leather,Rainbow Cloth,Gold Thread,Velvet Cloth,Siren's Macrame"
        LeathercraftRecipes(nIndex, 2) = "HQ: Cursed Pumps -1"
        LeathercraftRecipes(nIndex, 3) = "91, Clothcraft (56)"

        nIndex += 1
        ' Czar's, Maharaja's, Pendragon's and Sultan's Belt at 92 mirror the group at 44. Each
        ' takes Koenigs Belt from 90 plus one Bugard Leather variant, and Sha'ir Crackows sits
        ' among them.
        LeathercraftRecipes(nIndex, 0) = "Czar's Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tough Bugard Leather,Koenigs Belt"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "92"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Maharaja's Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Glossy Bugard Leather,Koenigs Belt"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "92"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Pendragon's Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Soft Bugard Leather,Koenigs Belt"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "92"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sha'ir Crackows"
        LeathercraftRecipes(nIndex, 1) = "Earth,Orichalcum Ingot,Velvet Cloth,Gold Thread,Tiger Leather x2,Buffalo Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Sheikh Crackows"
        LeathercraftRecipes(nIndex, 3) = "92, Goldsmithing (60), Clothcraft  (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sultan's Belt"
        LeathercraftRecipes(nIndex, 1) = "Earth,Rugged Bugard Leather,Koenigs Belt"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "92"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Austere Hat"
        LeathercraftRecipes(nIndex, 1) = "Earth,Velvet Hat,Yowie Skin,Ram Leather,Sheep Leather,Rainbow Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Penance Hat"
        LeathercraftRecipes(nIndex, 3) = "93, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bison Gamashes"
        LeathercraftRecipes(nIndex, 1) = "Earth,Hippogryph Feather,Manticore Leather,Manticore Hair x2,Buffalo Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Brave's Gamashes"
        LeathercraftRecipes(nIndex, 3) = "93, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dusk Trousers"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tiger Trousers,Behemoth Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dusk Trousers +1"
        LeathercraftRecipes(nIndex, 3) = "93"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Austere Sabots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Ebony Sabots,Lindwurm Skin,Ram Leather,Sheep Leather,Rainbow Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Penance Sabots"
        LeathercraftRecipes(nIndex, 3) = "94, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cardinal Vest"
        LeathercraftRecipes(nIndex, 1) = "Ice,Tiger Leather,Ram Leather,Manticore Leather x2,Gold Thread,Steel Sheet,Beeswax"
        LeathercraftRecipes(nIndex, 2) = "HQ: Bachelor Vest"
        LeathercraftRecipes(nIndex, 3) = "94, Clothcraft (?), Smithing (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dusk Ledelsens"
        LeathercraftRecipes(nIndex, 1) = "Earth,Behemoth Leather,Tiger Ledelsens"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dusk Ledelsens +1"
        LeathercraftRecipes(nIndex, 3) = "94"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bison Warbonnet"
        LeathercraftRecipes(nIndex, 1) = "Earth,Eft Skin,Hippogryph Feather x2,Manticore Leather,Manticore Hair x2,Buffalo Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Brave's Warbonnet"
        LeathercraftRecipes(nIndex, 3) = "95, Clothcraft (31)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tiger Mask"
        LeathercraftRecipes(nIndex, 1) = "Ice,Wool Thread,Wyvern Skin,Ram Leather,Tiger Hide x2"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "95"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Opaline Boots"
        ' Leading words are not limited to Earth and Dark. This row begins with Light, and other
        ' rows use Fire, Ice, Water, Wind and Lightning.
        LeathercraftRecipes(nIndex, 1) = "Light,Manticore Leather,Sheep Leather x2,Twinthread,Rainbow Cloth,Silk Cloth,Rainbow Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Ceremonial Boots"
        LeathercraftRecipes(nIndex, 3) = "96, Clothcraft (41)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sha'ir Gages"
        LeathercraftRecipes(nIndex, 1) = "Earth,Gold Ingot,Garnet,Gold Thread,Velvet Cloth,Tiger Leather,High-Quality Bugard Skin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Sheikh Gages"
        LeathercraftRecipes(nIndex, 3) = "96, Clothcraft (41), Goldsmithing (46)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Austere Cuffs"
        LeathercraftRecipes(nIndex, 1) = "Earth,Velvet Cuffs,Yowie Skin,Tarasque Skin,Rainbow Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Penance Cuffs"
        LeathercraftRecipes(nIndex, 3) = "97, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bison Kecks"
        LeathercraftRecipes(nIndex, 1) = "Earth,Tiger Leather,Manticore Hair x4,Manticore Leather,Buffalo Leather x2"
        LeathercraftRecipes(nIndex, 2) = "HQ: Brave's Kecks"
        LeathercraftRecipes(nIndex, 3) = "97, Clothcraft (54)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dusk Mask"
        LeathercraftRecipes(nIndex, 1) = "Earth,Coeurl Mask,Behemoth Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dusk Mask +1"
        LeathercraftRecipes(nIndex, 3) = "97"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Griffon Leather"
        ' Griffon Leather and Amaltheia Leather have four rows each at 97, two key-item rows and
        ' two plain rows per name, and column 0 is plain in all of them.
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Distilled Water,Windurstian Tea Leaves x3,Tanning Vat,Griffon Hide x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "97"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Griffon Leather"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Distilled Water,Willow Log x3,Tanning Vat,Griffon Hide x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "97"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Griffon Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Windurstian Tea Leaves,Griffon Hide"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "97"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Griffon Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Willow Log,Griffon Hide"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "97"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Amaltheia Leather"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Distilled Water,Willow Log x3,Tanning Vat,Amaltheia Hide x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "97"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Amaltheia Leather"
        LeathercraftRecipes(nIndex, 1) = "Tanning (Key Item),Dark,Distilled Water,Windurstian Tea Leaves x3,Tanning Vat,Amaltheia Hide x3"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "97"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Amaltheia Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Willow Log,Amaltheia Hide"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "97"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Amaltheia Leather"
        LeathercraftRecipes(nIndex, 1) = "Dark,Distilled Water,Windurstian Tea Leaves,Amaltheia Hide"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "97"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Austere Slops"
        LeathercraftRecipes(nIndex, 1) = "Earth,Velvet Slops,Lindwurm Skin,Wolf Hide,Undead Skin,Rainbow Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Penance Slops"
        LeathercraftRecipes(nIndex, 3) = "98, Clothcraft (?)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Heroic Boots"
        LeathercraftRecipes(nIndex, 1) = "Earth,Lindwurm Skin,Ram Leather x2,Iron Scales"
        LeathercraftRecipes(nIndex, 2) = "HQ: Heroic Boots +1"
        LeathercraftRecipes(nIndex, 3) = "98"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bison Jacket"
        LeathercraftRecipes(nIndex, 1) = "Earth,Manticore Leather x2,Buffalo Leather x2,Manticore Hair x2,Eft Skin,Buffalo Horn"
        LeathercraftRecipes(nIndex, 2) = "HQ: Brave's Jacket"
        LeathercraftRecipes(nIndex, 3) = "99, Clothcraft (51), Bonecraft (60)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Blessed Pumps"
        LeathercraftRecipes(nIndex, 1) = "Earth,Gold Thread,Velvet Cloth,Tiger Leather,Manticore Hair,Eltoro Leather"
        LeathercraftRecipes(nIndex, 2) = "HQ: Blessed Pumps +1"
        LeathercraftRecipes(nIndex, 3) = "99, Clothcraft (55)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dusk Gloves"
        LeathercraftRecipes(nIndex, 1) = "Earth,Behemoth Leather,Tiger Gloves"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dusk Gloves +1"
        LeathercraftRecipes(nIndex, 3) = "99"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Narasimha's Vest"
        ' Narasimha's Vest leads with Water and takes Cardinal Vest, the column 0 text of a row at
        ' 94, together with Narasimha Leather and Manticore Leather.
        LeathercraftRecipes(nIndex, 1) = "Water,Cardinal Vest,Narasimha Leather,Manticore Leather,Beeswax"
        LeathercraftRecipes(nIndex, 2) = "HQ: Vishnu's Vest"
        LeathercraftRecipes(nIndex, 3) = "99"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Austere Robe"
        LeathercraftRecipes(nIndex, 1) = "Earth,Rainbow Thread,Wool Cloth,Rainbow Cloth,Undead Skin,Ram Leather,Tarasque Skin,Yowie Skin,Velvet Robe"
        LeathercraftRecipes(nIndex, 2) = "HQ: Penance Robe"
        LeathercraftRecipes(nIndex, 3) = "100, Clothcraft (31)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dusk Jerkin"
        ' Dusk Jerkin ends a chain by text: Tiger Jerkin (79) is an input to Northern Jerkin (85),
        ' which is used here at 100.
        LeathercraftRecipes(nIndex, 1) = "Earth,Wyvern Skin,Gold Ingot,Behemoth Leather,Northern Jerkin"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dusk Jerkin +1"
        LeathercraftRecipes(nIndex, 3) = "100, Goldsmithing (41)"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Panther Mask"
        LeathercraftRecipes(nIndex, 1) = "Ice,Wyvern Skin,High-Quality Coeurl Hide x2,Ram Leather,Wool Thread"
        LeathercraftRecipes(nIndex, 2) = "HQ: Panther Mask +1"
        ' Row 382, the last of the first run. Its leading number, 103, exceeds 100, so a range
        ' check capped at 100 or a two-digit parse would reject this row.
        LeathercraftRecipes(nIndex, 3) = "103"

        nIndex += 1
        ' Row 383, the first of the 25 rows whose column 0 ends in (Desynthesis). The leading
        ' number drops back to 2 here, so the array as a whole is not sorted on column 3. A binary
        ' search, or a scan that stops at the first larger number, over all 408 rows would miss
        ' these rows.
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        ' Every row in this run has exactly two entries in column 1: the leading word and a single
        ' item.
        LeathercraftRecipes(nIndex, 1) = "Wind,Goblin Mask"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "2"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ash Lumber (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Cesti"
        ' The HQ tiers name Sheep Leather, not Ash Lumber from column 0, so a tier can name a
        ' different item from column 0.
        LeathercraftRecipes(nIndex, 2) = "HQ1: Sheep Leather,HQ2: Sheep Leather x2"
        LeathercraftRecipes(nIndex, 3) = "3"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Leather Bandana"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "5"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Bronze Ingot (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Leather Highboots"
        ' Three tiers with rising counts of one item: Sheep Leather, then x2, then x3. The first
        ' tier has no count, which means one.
        LeathercraftRecipes(nIndex, 2) = "HQ1: Sheep Leather,HQ2: Sheep Leather x2,HQ3: Sheep Leather x3"
        LeathercraftRecipes(nIndex, 3) = "6"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Grass Thread (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Rabbit Mantle"
        LeathercraftRecipes(nIndex, 2) = "HQ1: Rabbit Hide x3,HQ2: Rabbit Hide x4,HQ3: Rabbit Hide x5"
        LeathercraftRecipes(nIndex, 3) = "7"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Leather Gloves"
        ' A tier can change item from one tier to the next: two Grass Thread tiers, then Sheep
        ' Leather x2.
        LeathercraftRecipes(nIndex, 2) = "HQ1: Grass Thread x2,HQ2: Grass Thread x3,HQ3: Sheep Leather x2"
        LeathercraftRecipes(nIndex, 3) = "8"

        nIndex += 1
        ' Column 0 carries x5 before (Desynthesis). A count parser that takes the text after the
        ' last x would get 5 (Desynthesis), so the suffix must be removed first.
        LeathercraftRecipes(nIndex, 0) = "Grass Thread x5 (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Leather Trousers"
        LeathercraftRecipes(nIndex, 2) = "HQ1: Grass Thread x6,HQ2: Sheep Leather,HQ3: Sheep Leather x2"
        LeathercraftRecipes(nIndex, 3) = "8"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Leather Vest"
        LeathercraftRecipes(nIndex, 2) = "HQ1: Sheep Leather x2,HQ2: Sheep Leather x3,HQ3: Lizard Skin"
        LeathercraftRecipes(nIndex, 3) = "9"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Solea"
        ' Only HQ1 is given, with no HQ2. A numbered label does not mean further tiers follow.
        LeathercraftRecipes(nIndex, 2) = "HQ1: Sheep Leather x2"
        LeathercraftRecipes(nIndex, 3) = "11"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Leather Belt"
        ' The tiers mix items: Sheep Leather, then Iron Ingot, then Iron Ingot x2.
        LeathercraftRecipes(nIndex, 2) = "HQ1: Sheep Leather,HQ2: Iron Ingot,HQ3: Iron Ingot x2"
        LeathercraftRecipes(nIndex, 3) = "13"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Lizard Helm"
        LeathercraftRecipes(nIndex, 2) = "HQ1: Lizard Skin,HQ2: Sheep Leather x2"
        LeathercraftRecipes(nIndex, 3) = "15"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Grass Thread x3 (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Lizard Gloves"
        LeathercraftRecipes(nIndex, 2) = "HQ1: Sheep Leather,HQ2: Lizard Skin"
        LeathercraftRecipes(nIndex, 3) = "16"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ash Lumber (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Lizard Cesti"
        LeathercraftRecipes(nIndex, 2) = "HQ1: Lizard Skin,HQ2: Lizard Skin x2"
        LeathercraftRecipes(nIndex, 3) = "17"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dhalmel Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Leather Ring"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "22"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dhalmel Hide (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Dhalmel Mantle"
        ' The plain HQ: form also appears in this run, so both the single and the numbered forms
        ' must be accepted for every row.
        LeathercraftRecipes(nIndex, 2) = "HQ: Wool Thread"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Studded Bandana"
        LeathercraftRecipes(nIndex, 2) = "HQ: Iron Ingot"
        LeathercraftRecipes(nIndex, 3) = "24"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Dhalmel Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Studded Boots"
        LeathercraftRecipes(nIndex, 2) = "HQ: Iron Ingot"
        LeathercraftRecipes(nIndex, 3) = "28"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Sandals"
        LeathercraftRecipes(nIndex, 2) = "HQ: Dhalmel Leather"
        LeathercraftRecipes(nIndex, 3) = "29"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Ram Leather x3 (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Bugbear Mask"
        ' Column 0 and column 2 both read Ram Leather x3; the only extra text in column 0 is the
        ' (Desynthesis) suffix.
        LeathercraftRecipes(nIndex, 2) = "HQ: Ram Leather x3"
        LeathercraftRecipes(nIndex, 3) = "35"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        ' This row leads with Wind, while most rows in this run lead with Lightning, so the
        ' leading word must still be read row by row.
        LeathercraftRecipes(nIndex, 1) = "Wind,Goblin Armor"
        LeathercraftRecipes(nIndex, 2) = "HQ: Ram Leather"
        LeathercraftRecipes(nIndex, 3) = "36"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Grass Thread (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Leather Gorget"
        LeathercraftRecipes(nIndex, 2) = "HQ1: Ram Leather,HQ2: Grass Thread"
        LeathercraftRecipes(nIndex, 3) = "37"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Cotton Thread (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Wolf Gorget"
        LeathercraftRecipes(nIndex, 2) = "None"
        LeathercraftRecipes(nIndex, 3) = "39"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Ogre Jerkin"
        ' Leading number 90 follows 39 directly. The run is ascending but not evenly spaced, so an
        ' index cannot be computed from the number.
        LeathercraftRecipes(nIndex, 2) = "HQ1: Coeurl Leather x2,HQ2: Manticore Leather"
        LeathercraftRecipes(nIndex, 3) = "90"

        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Tiger Hide (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Lightning,Tiger Mask"
        LeathercraftRecipes(nIndex, 2) = "HQ1: Wool Thread,HQ2: Ram Leather"
        LeathercraftRecipes(nIndex, 3) = "95"

        ' Last increment: nIndex becomes 407. A row added after this one needs its own increment
        ' and must stay within the array's upper bound, or the write throws
        ' IndexOutOfRangeException.
        nIndex += 1
        LeathercraftRecipes(nIndex, 0) = "Sheep Leather (Desynthesis)"
        LeathercraftRecipes(nIndex, 1) = "Wind,Moblin Mask"
        LeathercraftRecipes(nIndex, 2) = "None"
        ' Column 3 here is a bare question mark with no leading number. Val returns 0 for it,
        ' Integer.Parse throws FormatException and Integer.TryParse returns False. A sort that
        ' uses 0 for this row would move it to the front of the desynthesis run.
        LeathercraftRecipes(nIndex, 3) = "?"
    End Sub
End Module
