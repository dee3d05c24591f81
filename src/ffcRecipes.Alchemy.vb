Partial Module ffcRecipes

    ' Alchemy Recipe and Subcraft Recipe Compilation
    '------------------------------------------------------------------------------------
    Private Sub CreateAlchemyIndex()
        ' Builds the whole alchemy table in one pass. Each row of AlchemyRecipes is one recipe and
        ' uses four columns: 0 is the product, 1 is the requirements, 2 is the high-quality
        ' results and 3 is the skill levels. Every row below fills all four columns. A String
        ' array element that is never assigned stays Nothing, so a row with a column left out
        ' would give Nothing to any reader that splits or trims that column. The first dimension
        ' of the array must reach at least the last row index written here. A row past its upper
        ' bound throws IndexOutOfRangeException at that assignment, which ends the method and
        ' leaves every later row unfilled.
        Dim i As Integer
        ' i is the index of the row being written. It starts at 0 for the first row, and every
        ' later row raises it by one before assigning, so the rows are packed with no gaps. When
        ' the method ends, i holds the index of the last row and the number of rows is i + 1.
        ' Inserting a row anywhere shifts the index of every row after it by one, so nothing
        ' should hold on to a row index across an edit of this list.
        i = 0

        ' This is the only row written without first raising i, so it fills row 0. If this block
        ' is deleted, the next "i = i + 1" makes the first written row index 1 and row 0 stays
        ' Nothing. To remove this row and keep the table packed, i would have to start at -1
        ' instead. The rank headings below only group rows for reading; the level that belongs to
        ' a row is the one in its column 3.
        AlchemyRecipes(i, 0) = "Love Chocolate"
        ' Column 1 is a comma-separated list. When no key item is required, the first entry is the
        ' crystal element (Fire, Ice, Wind, Earth, Lightning, Water, Light or Dark) and the rest
        ' are ingredients. An ingredient ending in " xN" is needed N times; one with no suffix is
        ' needed once.
        AlchemyRecipes(i, 1) = "Earth,Heart Chocolate,Parchment,Scarlet Ribbon"
        ' Column 2 holds the high-quality results. It is the word "None" when a recipe has no
        ' high-quality result. It starts with "HQ:" when one result is listed, and with "HQ1:",
        ' "HQ2:" and "HQ3:" entries separated by commas when there are tiers. Text after each
        ' colon should be trimmed before use.
        AlchemyRecipes(i, 2) = "HQ: Truelove Chocolate"
        ' Column 3 starts with the main alchemy level. Some rows put "(Sub)" after that level and
        ' then list each subcraft as "Name (level)", separated by commas. Other rows list
        ' subcrafts straight after the level with no "(Sub)" marker. Both forms occur, so a reader
        ' must accept either, and must trim each comma-separated part, because the spacing differs
        ' between rows.
        AlchemyRecipes(i, 3) = "1 (Sub), Cooking (1), Leathercraft (1)"

        ' Rank 2
        '------------------------------------------------------------------------------------
        i = i + 1
        ' A product that ends in " xN" yields N items from one synthesis, and a product with no
        ' suffix yields one. The tiers scale that base: with a base of 3, HQ1, HQ2 and HQ3 give 6,
        ' 9 and 12, which are two, three and four times the base.
        AlchemyRecipes(i, 0) = "Distilled Water x3"
        ' Column 1 holds only the crystal and one ingredient, the shortest form in the table.
        ' Splitting it on commas gives two parts.
        AlchemyRecipes(i, 1) = "Lightning,Tahrongi Cactus"
        ' Tiers stay in ascending order from HQ1 to HQ3 inside one comma-separated string. A comma
        ' inside an item name would split the tier in two, so names in this column never contain
        ' commas.
        AlchemyRecipes(i, 2) = "HQ1: Distilled Water x6,HQ2: Distilled Water x9,HQ3: Distilled Water x12"
        ' A bare level with no comma is the common case. Splitting this value on commas gives the
        ' single part "2" and no subcraft list.
        AlchemyRecipes(i, 3) = "2"

        ' Rank 3
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Antidote"
        ' Distilled Water is an ingredient here and the product of the row above. Ingredient names
        ' reuse product names from other rows, so if a product is renamed, the same spelling must
        ' be kept everywhere it appears as an ingredient, or the two strings no longer match.
        AlchemyRecipes(i, 1) = "Water,Distilled Water,San d'Orian Grape,Wijnruit"
        ' Column 0 has no suffix, so the base is 1, and the tiers 2, 3 and 4 are two, three and
        ' four times it. The Trituration row below gives 6, 9 and 12 on a base of 3, which is the
        ' same multiples, so the multiple-of-base reading fits both rows.
        AlchemyRecipes(i, 2) = "HQ1: Antidote x2,HQ2: Antidote x3,HQ3: Antidote x4"
        ' Both Antidote rows are level 3, so the level and the item name together still do not
        ' single out a row. The first entry of column 1, key item or crystal, does.
        AlchemyRecipes(i, 3) = "3"

        i = i + 1
        AlchemyRecipes(i, 0) = "Antidote x3"
        ' This is the Trituration form of the Antidote row above. The key item comes first in
        ' column 1, ahead of the crystal, and Triturator is listed among the ingredients. The
        ' batch scales by three: one grape and one Wijnruit make 1 Antidote, and three of each
        ' make Antidote x3, while Distilled Water stays at one. The tiers scale with the new base:
        ' 6, 9 and 12 are two, three and four times 3.
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Water,Distilled Water,San d'Orian Grape x3,Triturator,Wijnruit x3"
        AlchemyRecipes(i, 2) = "HQ1: Antidote x6,HQ2: Antidote x9,HQ3: Antidote x12"
        AlchemyRecipes(i, 3) = "3"

        ' Rank 4
        '------------------------------------------------------------------------------------
        i = i + 1
        ' Five rows at level 4 all make "Black Ink x2" from different ingredients. The product
        ' string is therefore not a unique key. A lookup by product has to expect several rows and
        ' choose between them by column 1.
        AlchemyRecipes(i, 0) = "Black Ink x2"
        ' The five level-4 Black Ink rows all keep Dark and Distilled Water and vary the rest:
        ' Cone Calamary x2, Kalamar x2 or Nebimonite, paired with Willow Log or a tea leaf. Two
        ' rows can share all but one entry, so matching has to compare the whole list.
        AlchemyRecipes(i, 1) = "Dark,Cone Calamary x2,Distilled Water,Willow Log"
        ' A base of 2 gives 4, 6 and 8, which are two, three and four times the base. All seven
        ' Black Ink x2 rows carry this same column 2, so column 2 cannot tell them apart either.
        AlchemyRecipes(i, 2) = "HQ1: Black Ink x4,HQ2: Black Ink x6,HQ3: Black Ink x8"
        AlchemyRecipes(i, 3) = "4"

        i = i + 1
        AlchemyRecipes(i, 0) = "Black Ink x2"
        ' Differs from the row above only in its last entry, Windurstian Tea Leaves in place of
        ' Willow Log. The crystal, the Cone Calamary x2 count, the tiers and the level are all
        ' equal.
        AlchemyRecipes(i, 1) = "Dark,Cone Calamary x2,Distilled Water,Windurstian Tea Leaves"
        AlchemyRecipes(i, 2) = "HQ1: Black Ink x4,HQ2: Black Ink x6,HQ3: Black Ink x8"
        AlchemyRecipes(i, 3) = "4"

        i = i + 1
        AlchemyRecipes(i, 0) = "Black Ink x2"
        ' Here the entries after the crystal run in alphabetical order (Distilled Water, Imperial
        ' Tea Leaves, Kalamar x2), which moves Distilled Water to the front. Some later rows do
        ' not keep that order, so a reader must not find an ingredient by its position.
        AlchemyRecipes(i, 1) = "Dark,Distilled Water,Imperial Tea Leaves,Kalamar x2"
        AlchemyRecipes(i, 2) = "HQ1: Black Ink x4,HQ2: Black Ink x6,HQ3: Black Ink x8"
        AlchemyRecipes(i, 3) = "4"

        i = i + 1
        AlchemyRecipes(i, 0) = "Black Ink x2"
        ' Nebimonite stands where the other rows list Cone Calamary x2 or Kalamar x2, and it has
        ' no count, so one is needed where those rows need two.
        AlchemyRecipes(i, 1) = "Dark,Distilled Water,Nebimonite,Willow Log"
        AlchemyRecipes(i, 2) = "HQ1: Black Ink x4,HQ2: Black Ink x6,HQ3: Black Ink x8"
        AlchemyRecipes(i, 3) = "4"

        i = i + 1
        AlchemyRecipes(i, 0) = "Black Ink x2"
        ' Same as the row above except that tea replaces the log and is needed twice. The Cone
        ' Calamary row with the same tea needs only one.
        AlchemyRecipes(i, 1) = "Dark,Distilled Water,Nebimonite,Windurstian Tea Leaves x2"
        AlchemyRecipes(i, 2) = "HQ1: Black Ink x4,HQ2: Black Ink x6,HQ3: Black Ink x8"
        AlchemyRecipes(i, 3) = "4"

        ' Rank 5
        '------------------------------------------------------------------------------------
        i = i + 1
        ' This is the single-batch Beeswax row. The Trituration row below keeps the same ratio: 3
        ' Beehive Chips per Beeswax here, and 6 chips for Beeswax x2 there.
        AlchemyRecipes(i, 0) = "Beeswax"
        ' Three Beehive Chips and one Distilled Water give one Beeswax. Beeswax is an ingredient
        ' of Wax Sword at level 9, Bee Spatha at 14, both Silent Oil rows, Living Key at 39 and
        ' more rows further down.
        AlchemyRecipes(i, 1) = "Fire,Beehive Chip x3,Distilled Water"
        ' Base 1 with tiers 2, 3 and 4, the usual pattern for a product with no count suffix.
        AlchemyRecipes(i, 2) = "HQ1: Beeswax x2,HQ2: Beeswax x3,HQ3: Beeswax x4"
        AlchemyRecipes(i, 3) = "5"

        i = i + 1
        ' The batch doubles the Beehive Chips from 3 to 6 while Distilled Water stays at one. The
        ' tiers double with the base: 4, 6 and 8 against 2, 3 and 4 for the single row.
        AlchemyRecipes(i, 0) = "Beeswax x2"
        ' Triturator sits after Distilled Water in alphabetical order among the ingredients, not
        ' next to the key item at the front, so a reader looking for it has to scan the whole
        ' list.
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Fire,Beehive Chip x6,Distilled Water,Triturator"
        AlchemyRecipes(i, 2) = "HQ1: Beeswax x4,HQ2: Beeswax x6,HQ3: Beeswax x8"
        AlchemyRecipes(i, 3) = "5"

        i = i + 1
        ' This row's tiers step by one (3, 4 and 5 on a base of 2), not by multiples of the base
        ' as most rows do. Tier quantities therefore cannot be worked out from column 0 and have
        ' to be taken as written.
        AlchemyRecipes(i, 0) = "Beeswax x2"
        ' Two Pephredo Hive Chips give two Beeswax, one chip per wax, against three Beehive Chips
        ' per wax in the first Beeswax row. The ratio of ingredient to product belongs to each row
        ' and cannot be carried from one recipe to another.
        AlchemyRecipes(i, 1) = "Fire,Distilled Water,Pephredo Hive Chip x2"
        AlchemyRecipes(i, 2) = "HQ1: Beeswax x3,HQ2: Beeswax x4,HQ3: Beeswax x5"
        AlchemyRecipes(i, 3) = "5"

        i = i + 1
        ' The Trituration form of the Pephredo row doubles the chips from 2 to 4 and the base from
        ' 2 to 4. Its tiers (6, 8 and 10) step by two and are not double the single row's tiers
        ' (3, 4 and 5), so every tier is written out rather than derived.
        AlchemyRecipes(i, 0) = "Beeswax x4"
        ' Four chips for Beeswax x4 keeps the one-chip-per-wax ratio of the row above, and
        ' Distilled Water stays at one.
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Fire,Distilled Water,Pephredo Hive Chip x4,Triturator"
        AlchemyRecipes(i, 2) = "HQ1: Beeswax x6,HQ2: Beeswax x8,HQ3: Beeswax x10"
        AlchemyRecipes(i, 3) = "5"

        i = i + 1
        AlchemyRecipes(i, 0) = "Black Ink x2"
        ' Ahtapot takes the single slot that Nebimonite fills at level 4, and the tea doubles to
        ' Imperial Tea Leaves x2. This row and the next bring the Black Ink x2 rows to seven
        ' across levels 4 and 5.
        AlchemyRecipes(i, 1) = "Dark,Ahtapot,Distilled Water,Imperial Tea Leaves x2"
        AlchemyRecipes(i, 2) = "HQ1: Black Ink x4,HQ2: Black Ink x6,HQ3: Black Ink x8"
        AlchemyRecipes(i, 3) = "5"

        i = i + 1
        AlchemyRecipes(i, 0) = "Black Ink x2"
        ' Matches the last level-4 Nebimonite row entry for entry, with Grimmonite in place of
        ' Nebimonite. The level rises from 4 to 5.
        AlchemyRecipes(i, 1) = "Dark,Distilled Water,Grimmonite,Windurstian Tea Leaves x2"
        AlchemyRecipes(i, 2) = "HQ1: Black Ink x4,HQ2: Black Ink x6,HQ3: Black Ink x8"
        AlchemyRecipes(i, 3) = "5"

        i = i + 1
        ' The product also appears among its own ingredients. Anything that follows ingredients
        ' back to the rows that make them has to stop on an item it has already visited, or it
        ' will loop here. This row lists "None" in column 2 and has one subcraft after "(Sub)".
        AlchemyRecipes(i, 0) = "Dried Marjoram x9"
        ' Eight Fresh Marjoram plus twelve Dried Marjoram give nine Dried Marjoram, so the product
        ' count is lower than the count of the same item among the ingredients. The counts in
        ' column 1 and column 0 are independent and must not be netted against each other.
        AlchemyRecipes(i, 1) = "Ice,Fresh Marjoram x8,Dried Marjoram x12"
        AlchemyRecipes(i, 2) = "None"
        ' Splitting on the first comma leaves "5  (Sub)", with two spaces before the marker. The
        ' level has to be read as the text before the first space, or the marker stripped and the
        ' rest trimmed, to get 5.
        AlchemyRecipes(i, 3) = "5  (Sub), Cooking (13)"

        i = i + 1
        ' The tiers here are 20, 50 and 99 on a base of 10, which is neither a fixed multiple of
        ' the base nor a fixed step. This is why every tier quantity in the table is stored as
        ' text, not computed.
        AlchemyRecipes(i, 0) = "Tsurara x10"
        ' Two Distilled Water are needed here. The level-2 row makes Distilled Water three at a
        ' time, so one batch covers one Tsurara synthesis with one left over.
        AlchemyRecipes(i, 1) = "Ice,Distilled Water x2,Rock Salt"
        AlchemyRecipes(i, 2) = "HQ1: Tsurara x20,HQ2: Tsurara x50,HQ3: Tsurara x99"
        AlchemyRecipes(i, 3) = "6"

        i = i + 1
        ' Earth is the crystal, and Water Cluster is an ingredient. An elemental word inside an
        ' ingredient name does not make that entry the crystal; only the position in the list
        ' does. Two Water Tank rows differ only in the leather used, so the product repeats with
        ' the same level.
        AlchemyRecipes(i, 0) = "Water Tank"
        ' This row and the next share the crystal, Brass Tank and Water Cluster; only the leather
        ' changes, Karakul or Sheep. Water Tank is then an ingredient of Stabilizer x12, Flashbulb
        ' x12, Loudspeaker x12 and several later rows.
        AlchemyRecipes(i, 1) = "Earth,Brass Tank,Karakul Leather,Water Cluster"
        AlchemyRecipes(i, 2) = "None"
        ' No "(Sub)" marker and a space after the comma, while the next row writes "6,Leathercraft
        ' (1)" with no space. After a split on commas the parts are " Leathercraft (1)" and
        ' "Leathercraft (1)", which are equal only once trimmed.
        AlchemyRecipes(i, 3) = "6, Leathercraft (1)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Water Tank"
        AlchemyRecipes(i, 1) = "Earth,Brass Tank,Sheep Leather,Water Cluster"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "6,Leathercraft (1)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Animal Glue"
        ' Animal Glue from this row is an ingredient of Laminated Ram Leather at level 8, of the
        ' Silence, Poison, Blind, Acid, Venom and Stun weapons, and of several bolt heads and
        ' arrowheads further down.
        AlchemyRecipes(i, 1) = "Fire,Bone Chip x2,Distilled Water,Rabbit Hide"
        AlchemyRecipes(i, 2) = "HQ1: Animal Glue x2,HQ2: Animal Glue x3,HQ3: Animal Glue x4"
        AlchemyRecipes(i, 3) = "7"

        i = i + 1
        AlchemyRecipes(i, 0) = "Animal Glue"
        ' Against the row above, Bone Chip doubles from 2 to 4 and Rabbit Hide from 1 to 2, with
        ' Distilled Water left at one. The tiers double from 2, 3 and 4 to 4, 6 and 8. Column 0
        ' carries no count on either row.
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Fire,Bone Chip x4,Distilled Water,Rabbit Hide x2,Triturator"
        AlchemyRecipes(i, 2) = "HQ1: Animal Glue x4,HQ2: Animal Glue x6,HQ3: Animal Glue x8"
        AlchemyRecipes(i, 3) = "7"

        i = i + 1
        ' Column 1 holds the crystal plus eight ingredients here, against one ingredient in some
        ' other rows. The number of entries is not fixed, so a reader must not assume a set count.
        ' The two subcrafts after "(Sub)" are written in the order given.
        AlchemyRecipes(i, 0) = "Goldfish Bowl"
        AlchemyRecipes(i, 1) = "Light,Black Bubble-Eye,Bronze Ingot,Crawler Calculus,Glass Sheet,Goldfish Set,Lauan Lumber,Sieglinde Putty,Tiny Goldfish"
        AlchemyRecipes(i, 2) = "None"
        ' The main level is 7 and the subcraft levels are 10 and 4, so a subcraft level can be
        ' higher than the main level. A check that subcrafts sit below the main level would reject
        ' this row.
        AlchemyRecipes(i, 3) = "7  (Sub), Woodworking (10), Smithing (4)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Silencing Potion"
        ' Kazham Peppers, Scream Fungus and Two-Leaf Mandragora Bud reappear, with the same Water
        ' crystal, in the second Muting Potion row at level 8, which adds the key item and three
        ' Anima.
        AlchemyRecipes(i, 1) = "Water,Kazham Peppers,Scream Fungus,Two-Leaf Mandragora Bud"
        AlchemyRecipes(i, 2) = "HQ1: Silencing Potion x2,HQ2: Silencing Potion x3,HQ3: Silencing Potion x4"
        AlchemyRecipes(i, 3) = "7"

        ' Rank 8
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Laminated Ram Leather"
        ' Animal Glue (level 7) and Distilled Water (level 2) both come from earlier rows. The
        ' level-9 Laminated Buffalo Leather row has the same shape with Buffalo Leather in place
        ' of Ram Leather.
        AlchemyRecipes(i, 1) = "Earth,Animal Glue,Distilled Water,Ram Leather"
        AlchemyRecipes(i, 2) = "None"
        ' Another double space before "(Sub)". The Leathercraft level, 39, is far above the main
        ' level of 8.
        AlchemyRecipes(i, 3) = "8  (Sub), Leathercraft (39)"

        i = i + 1
        ' The Dark Anima, Water Anima and Wind Anima below are made by the level-75 rows far down
        ' the list, so this level-8 recipe depends on products of a much higher level.
        AlchemyRecipes(i, 0) = "Muting Potion"
        ' When a key item is required, it is the first entry in column 1 and the crystal moves to
        ' the second entry. Any reader that takes the crystal from the first entry has to skip an
        ' entry ending in "(Key Item)" first.
        AlchemyRecipes(i, 1) = "Alchemic Ensorcellment (Key Item),Lightning,Dark Anima,Distilled Water,Sobbing Fungus x2,Water Anima,Wind Anima"
        AlchemyRecipes(i, 2) = "HQ1: Muting Potion x2,HQ2: Muting Potion x3,HQ3: Muting Potion x4"
        AlchemyRecipes(i, 3) = "8"

        i = i + 1
        AlchemyRecipes(i, 0) = "Muting Potion"
        ' This row reaches the same Muting Potion as the row above by another path, with a
        ' different crystal and a different set of ingredients. The key item and the three Anima
        ' are common to both rows.
        AlchemyRecipes(i, 1) = "Alchemic Ensorcellment (Key Item),Water,Dark Anima,Kazham Peppers,Scream Fungus,Two-Leaf Mandragora Bud,Water Anima,Wind Anima"
        AlchemyRecipes(i, 2) = "HQ1: Muting Potion x2,HQ2: Muting Potion x3,HQ3: Muting Potion x4"
        AlchemyRecipes(i, 3) = "8"

        i = i + 1
        AlchemyRecipes(i, 0) = "Silencing Potion"
        ' Sobbing Fungus x2 and Distilled Water with Lightning are also the base of the first
        ' Muting Potion row, which adds the key item and three Anima to them.
        AlchemyRecipes(i, 1) = "Lightning,Distilled Water,Sobbing Fungus x2"
        AlchemyRecipes(i, 2) = "HQ1: Silencing Potion x2,HQ2: Silencing Potion x3,HQ3: Silencing Potion x4"
        AlchemyRecipes(i, 3) = "8"

        i = i + 1
        ' The product name includes the quantity, so "Silencing Potion" and "Silencing Potion x2"
        ' are different strings for the same item. Any grouping by item has to remove the " xN"
        ' suffix first.
        AlchemyRecipes(i, 0) = "Silencing Potion x2"
        ' Mercury is made by the level-16 rows further down, from Cobalt Jellyfish x4 or
        ' Denizanasi x4, so this level-8 row needs a higher-level product. The Cobalt Jellyfish
        ' listed here is also the ingredient of the first Mercury row.
        AlchemyRecipes(i, 1) = "Lightning,Cobalt Jellyfish,Mercury"
        ' A base of 2 gives 4, 6 and 8. This is the same column 2 as the unranked Silencing Potion
        ' x2 row near the end, which swaps Cobalt Jellyfish for Denizanasi.
        AlchemyRecipes(i, 2) = "HQ1: Silencing Potion x4,HQ2: Silencing Potion x6,HQ3: Silencing Potion x8"
        AlchemyRecipes(i, 3) = "8"

        ' Rank 9
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Cornstarch"
        ' Millioncorn x2 is the whole ingredient list: two of one item with the Lightning crystal.
        AlchemyRecipes(i, 1) = "Lightning,Millioncorn x2"
        AlchemyRecipes(i, 2) = "HQ1: Cornstarch x2,HQ2: Cornstarch x3,HQ3: Cornstarch x4"
        AlchemyRecipes(i, 3) = "9"

        i = i + 1
        AlchemyRecipes(i, 0) = "Laminated Buffalo Leather"
        ' The same Earth, Animal Glue and Distilled Water base as Laminated Ram Leather, with
        ' Buffalo Leather. The Leathercraft level rises from 39 to 53 and the main level from 8 to
        ' 9.
        AlchemyRecipes(i, 1) = "Earth,Animal Glue,Buffalo Leather,Distilled Water"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "9  (Sub), Leathercraft (53)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Dust"
        AlchemyRecipes(i, 1) = "Lightning,Deathball x2"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "9"

        i = i + 1
        AlchemyRecipes(i, 0) = "Wax Sword"
        AlchemyRecipes(i, 1) = "Water,Beeswax,Bronze Sword"
        ' This row uses the numbered "HQ1:" form with only one tier. Single-result rows elsewhere
        ' use a bare "HQ:", so both prefixes have to be read as tier 1.
        AlchemyRecipes(i, 2) = "HQ1: Wax Sword +1"
        AlchemyRecipes(i, 3) = "9"

        ' Rank 10
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Black Ink x6"
        AlchemyRecipes(i, 1) = "Dark,Distilled Water,Gigant Squid,Windurstian Tea Leaves x2"
        AlchemyRecipes(i, 2) = "HQ1: Black Ink x8,HQ2: Black Ink x10,HQ3: Black Ink x12"
        AlchemyRecipes(i, 3) = "10"

        i = i + 1
        AlchemyRecipes(i, 0) = "Deodorizer"
        AlchemyRecipes(i, 1) = "Wind,Chamomile,Olive Oil,Sage"
        AlchemyRecipes(i, 2) = "HQ1: Deodorizer x2,HQ2: Deodorizer x3,HQ3: Deodorizer x4"
        AlchemyRecipes(i, 3) = "10"

        i = i + 1
        AlchemyRecipes(i, 0) = "Deodorizer x2"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Wind,Chamomile x2,Olive Oil x2,Sage x2,Triturator"
        AlchemyRecipes(i, 2) = "HQ1: Deodorizer x4,HQ2: Deodorizer x6,HQ3: Deodorizer x8"
        AlchemyRecipes(i, 3) = "10"

        ' Rank 11
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Coffee Beans"
        AlchemyRecipes(i, 1) = "Wind,Coffee Cherries"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "11"

        i = i + 1
        AlchemyRecipes(i, 0) = "Copper Nugget x12"
        AlchemyRecipes(i, 1) = "Fire,Meteorite,Panacea"
        ' The tier results can name items other than the product. Here the base is Copper Nugget
        ' x12, and the tiers are Iron Nugget x9, Silver Nugget x6 and Gold Nugget x3. The item
        ' changes and the count drops from tier to tier, so column 2 cannot be read as more of
        ' column 0.
        AlchemyRecipes(i, 2) = "HQ1: Iron Nugget x9,HQ2: Silver Nugget x6,HQ3: Gold Nugget x3"
        AlchemyRecipes(i, 3) = "11"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Dust"
        AlchemyRecipes(i, 1) = "Lightning,Giant Stinger x2"
        AlchemyRecipes(i, 2) = "HQ1: Poison Dust x2,HQ2: Poison Dust x3,HQ3: Poison Dust x4"
        AlchemyRecipes(i, 3) = "11"

        i = i + 1
        ' The product is Snoll Gelato, but every tier names Sub-Zero Gelato. This is another row
        ' whose high-quality result is a different item.
        AlchemyRecipes(i, 0) = "Snoll Gelato x4"
        AlchemyRecipes(i, 1) = "Ice,Bird Egg,Maple Sugar,Olive Oil,San d'Orian Flour,Selbina Butter,Selbina Milk,Snoll Arm"
        AlchemyRecipes(i, 2) = "HQ1: Sub-Zero Gelato x4,HQ2: Sub-Zero Gelato x6,HQ3: Sub-Zero Gelato x8"
        AlchemyRecipes(i, 3) = "11 (Sub), Cooking (62)"

        i = i + 1
        ' This row repeats the one above with the Patissier key item and Vanilla added. The
        ' product stays Snoll Gelato x4, but the high-quality item changes to Seraph's Kiss. Two
        ' rows with equal product and level can therefore still differ in column 2.
        AlchemyRecipes(i, 0) = "Snoll Gelato x4"
        AlchemyRecipes(i, 1) = "Patissier (Key Item),Ice,Bird Egg,Maple Sugar,Olive Oil,San d'Orian Flour,Selbina Butter,Selbina Milk,Snoll Arm,Vanilla"
        AlchemyRecipes(i, 2) = "HQ1: Seraph's Kiss x4,HQ2: Seraph's Kiss x6,HQ3: Seraph's Kiss x8"
        AlchemyRecipes(i, 3) = "11  (Sub), Cooking (62)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Dust"
        AlchemyRecipes(i, 1) = "Lightning,Yellow Globe x2"
        AlchemyRecipes(i, 2) = "HQ1: Poison Dust x2,HQ2: Poison Dust x3,HQ3: Poison Dust x4"
        AlchemyRecipes(i, 3) = "12"

        ' Rank 13
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Silence Dagger"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Brass Dagger,Silencing Potion"
        AlchemyRecipes(i, 2) = "HQ: Silence Dagger +1"
        AlchemyRecipes(i, 3) = "13"

        ' Rank 14
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bee Spatha"
        AlchemyRecipes(i, 1) = "Water,Beeswax x2,Spatha"
        AlchemyRecipes(i, 2) = "HQ: Bee Spatha +1"
        AlchemyRecipes(i, 3) = "14"

        ' Rank 15
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Chocotonic x3"
        AlchemyRecipes(i, 1) = "Water,Attohwa Ginseng,Distilled Water,Gysahl Greens"
        AlchemyRecipes(i, 2) = "HQ1: Chocotonic x6,HQ2: Chocotonic x9,HQ3: Chocotonic x12"
        AlchemyRecipes(i, 3) = "15"

        i = i + 1
        ' Rows with a base of 33 list only two tiers, 66 and 99, which are two and three times the
        ' base, and have no HQ3 entry. A reader must accept a tier list that ends before HQ3.
        AlchemyRecipes(i, 0) = "Cracker x33"
        AlchemyRecipes(i, 1) = "Earth,Bast Parchment x2,Firesand"
        AlchemyRecipes(i, 2) = "HQ1: Cracker x66,HQ2: Cracker x99"
        AlchemyRecipes(i, 3) = "15"

        i = i + 1
        AlchemyRecipes(i, 0) = "Gysahl Bomb x3"
        AlchemyRecipes(i, 1) = "Earth,Bast Parchment,Firesand,Gysahl Greens"
        AlchemyRecipes(i, 2) = "HQ1: Gysahl Bomb x6,HQ2: Gysahl Bomb x9,HQ3: Gysahl Bomb x12"
        AlchemyRecipes(i, 3) = "15"

        i = i + 1
        AlchemyRecipes(i, 0) = "Spore Bomb x3"
        AlchemyRecipes(i, 1) = "Earth,Bast Parchment,Firesand,Danceshroom"
        AlchemyRecipes(i, 2) = "HQ1: Spore Bomb x6,HQ2: Spore Bomb x9,HQ3: Spore Bomb x12"
        AlchemyRecipes(i, 3) = "15"


        ' Rank 16
        '     Mercury x2-4 (threshold change)
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Mercury"
        AlchemyRecipes(i, 1) = "Lightning,Cobalt Jellyfish x4"
        AlchemyRecipes(i, 2) = "HQ1: Mercury x2,HQ2: Mercury x3,HQ3: Mercury x4"
        AlchemyRecipes(i, 3) = "16"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mercury"
        AlchemyRecipes(i, 1) = "Lightning,Denizanasi x4"
        AlchemyRecipes(i, 2) = "HQ1: Mercury x2,HQ2: Mercury x3,HQ3: Mercury x4"
        AlchemyRecipes(i, 3) = "16"

        ' Rank 17
        '------------------------------------------------------------------------------------
        i = i + 1
        ' The crystal here is Light, while the element named by the card comes from the Dark
        ' Cluster ingredient. The other cards at this level follow the same pattern and change
        ' only the cluster.
        AlchemyRecipes(i, 0) = "Dark Card x33"
        AlchemyRecipes(i, 1) = "Light,Dark Cluster,Mercury,Polyflan Paper"
        AlchemyRecipes(i, 2) = "HQ1: Dark Card x66,HQ2: Dark Card x99"
        AlchemyRecipes(i, 3) = "17"

        i = i + 1
        AlchemyRecipes(i, 0) = "Earth Card x33"
        AlchemyRecipes(i, 1) = "Light,Earth Cluster,Mercury,Polyflan Paper"
        AlchemyRecipes(i, 2) = "HQ1: Earth Card x66,HQ2: Earth Card x99"
        AlchemyRecipes(i, 3) = "17"

        i = i + 1
        AlchemyRecipes(i, 0) = "Fire Card x33"
        AlchemyRecipes(i, 1) = "Light,Fire Cluster,Mercury,Polyflan Paper"
        AlchemyRecipes(i, 2) = "HQ1: Fire Card x66,HQ2: Fire Card x99"
        AlchemyRecipes(i, 3) = "17"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hushed Dagger"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Muting Potion,Silence Dagger"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "17"


        i = i + 1
        AlchemyRecipes(i, 0) = "Ice Card x33"
        AlchemyRecipes(i, 1) = "Light,Ice Cluster,Mercury,Polyflan Paper"
        AlchemyRecipes(i, 2) = "HQ1: Ice Card x66,HQ2: Ice Card x99"
        AlchemyRecipes(i, 3) = "17"

        i = i + 1
        AlchemyRecipes(i, 0) = "Light Card x33"
        AlchemyRecipes(i, 1) = "Light,Light Cluster,Mercury,Polyflan Paper"
        AlchemyRecipes(i, 2) = "HQ1: Light Card x66,HQ2: Light Card x99"
        AlchemyRecipes(i, 3) = "17"

        i = i + 1
        AlchemyRecipes(i, 0) = "Silence Baghnakhs"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Brass Baghnakhs,Silencing Potion"
        AlchemyRecipes(i, 2) = "HQ: Silence Baghnakhs +1"
        AlchemyRecipes(i, 3) = "17"


        i = i + 1
        AlchemyRecipes(i, 0) = "Thunder Card x33"
        AlchemyRecipes(i, 1) = "Light,Lightning Cluster,Mercury,Polyflan Paper"
        AlchemyRecipes(i, 2) = "HQ1: Thunder Card x66,HQ2: Thunder Card x99"
        AlchemyRecipes(i, 3) = "17"

        i = i + 1
        AlchemyRecipes(i, 0) = "Water Card x33"
        AlchemyRecipes(i, 1) = "Light,Mercury,Polyflan Paper,Water Cluster"
        AlchemyRecipes(i, 2) = "HQ1: Water Card x66,HQ2: Water Card x99"
        AlchemyRecipes(i, 3) = "17"

        i = i + 1
        AlchemyRecipes(i, 0) = "Wind Card x33"
        AlchemyRecipes(i, 1) = "Light,Mercury,Polyflan Paper,Wind Cluster"
        AlchemyRecipes(i, 2) = "HQ1: Wind Card x66,HQ2: Wind Card x99"
        AlchemyRecipes(i, 3) = "17"

        ' Rank 18
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Potion"
        AlchemyRecipes(i, 1) = "Water,Mercury,Poison Dust"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "18"

        i = i + 1
        ' The Trituration batch triples both Mercury and Poison Dust, from 1 to 3, to give Poison
        ' Potion x3. Like the single row, it has no high-quality result.
        AlchemyRecipes(i, 0) = "Poison Potion x3"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Water,Mercury x3,Poison Dust x3,Triturator"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "18"

        ' Rank 19
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Coffee Powder"
        AlchemyRecipes(i, 1) = "Wind,Roast Coffee Beans"
        AlchemyRecipes(i, 2) = "HQ1: Coffee Powder x2,HQ2: Coffee Powder x3,HQ3: Coffee Powder x4"
        AlchemyRecipes(i, 3) = "19"

        i = i + 1
        AlchemyRecipes(i, 0) = "Kodoku x33"
        AlchemyRecipes(i, 1) = "Dark,Elshimo Frog,Lugworm,Shell Bug"
        AlchemyRecipes(i, 2) = "HQ1: Kodoku x66,HQ2: Kodoku x99"
        AlchemyRecipes(i, 3) = "19"

        ' Rank 20
        '------------------------------------------------------------------------------------
        i = i + 1
        ' The tiers here step by two (8, 10 and 12) on a base of 6, not by multiples of the base.
        AlchemyRecipes(i, 0) = "Bittern x6"
        AlchemyRecipes(i, 1) = "Fire,Distilled Water,Salinator"
        AlchemyRecipes(i, 2) = "HQ1: Bittern x8,HQ2: Bittern x10,HQ3: Bittern x12"
        AlchemyRecipes(i, 3) = "20"

        i = i + 1
        AlchemyRecipes(i, 0) = "Echo Drops"
        AlchemyRecipes(i, 1) = "Water,Distilled Water,Honey,Sage"
        AlchemyRecipes(i, 2) = "HQ1: Echo Drops x2,HQ2: Echo Drops x3,HQ3: Echo Drops x4"
        AlchemyRecipes(i, 3) = "20"

        i = i + 1
        ' This Trituration batch triples the Honey and Sage and leaves Distilled Water at one,
        ' which gives Echo Drops x3 and tiers of 6, 9 and 12.
        AlchemyRecipes(i, 0) = "Echo Drops x3"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Water,Distilled Water,Honey x3,Sage x3"
        AlchemyRecipes(i, 2) = "HQ1: Echo Drops x6,HQ2: Echo Drops x9,HQ3: Echo Drops x12"
        AlchemyRecipes(i, 3) = "20"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hushed Baghnakhs"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Muting Potion,Silence Baghnakhs"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "20"

        ' Rank 21
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Kinkobo"
        AlchemyRecipes(i, 1) = "Wind,Ethereal Vermilion Lacquer,Primate Staff"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "21 (Sub), Woodworking (102)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Arrowheads x6"
        AlchemyRecipes(i, 1) = "Wind,Animal Glue,Copper Ingot,Iron Ingot,Poison Potion"
        AlchemyRecipes(i, 2) = "HQ1: Poison Arrowheads x8,HQ2: Poison Arrowheads x10,HQ3: Poison Arrowheads x12"
        ' A subcraft follows the level after a comma with no "(Sub)" marker. This is the second
        ' form described in the first row, and a reader must accept it as well.
        AlchemyRecipes(i, 3) = "21, Smithing (20)"

        ' Rank 22
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Baking Soda x6"
        AlchemyRecipes(i, 1) = "Lightning,Movalpolos Water,Rock Salt"
        AlchemyRecipes(i, 2) = "HQ1: Baking Soda x8,HQ2: Baking Soda x10,HQ3: Baking Soda x12"
        AlchemyRecipes(i, 3) = "22"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Dagger"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Dagger,Poison Potion"
        AlchemyRecipes(i, 2) = "HQ: Poison Dagger +1"
        AlchemyRecipes(i, 3) = "22"

        ' Rank 23
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Mokuto"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Shinobi-Gatana,Silencing Potion"
        AlchemyRecipes(i, 2) = "HQ: Mokuto +1"
        AlchemyRecipes(i, 3) = "23"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Knife"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Knife,Poison Potion"
        AlchemyRecipes(i, 2) = "HQ: Poison Knife +1"
        AlchemyRecipes(i, 3) = "23"

        ' Rank 24
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Silent Oil x4"
        AlchemyRecipes(i, 1) = "Water,Beeswax x2,Slime Oil"
        AlchemyRecipes(i, 2) = "HQ1: Silent Oil x8,HQ2: Silent Oil x10,HQ3: Silent Oil x12"
        AlchemyRecipes(i, 3) = "24"

        i = i + 1
        AlchemyRecipes(i, 0) = "Vermilion Lacquer"
        AlchemyRecipes(i, 1) = "Fire,Mercury,Sulfur"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "24"

        ' Rank 25
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Ethereal Vermilion Lacquer"
        AlchemyRecipes(i, 1) = "Alchemic Ensorcellment (Key Item),Fire,Light Anima,Lightning Anima,Mercury,Sulfur,Water Anima"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "25"

        i = i + 1
        AlchemyRecipes(i, 0) = "Glass Fiber Fishing Rod"
        AlchemyRecipes(i, 1) = "Light,Broken Glass Fiber Rod"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "25"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Baselard"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Baselard,Poison Potion"
        AlchemyRecipes(i, 2) = "HQ: Python Baselard"
        AlchemyRecipes(i, 3) = "25"

        i = i + 1
        AlchemyRecipes(i, 0) = "Twinkle Shower x33"
        AlchemyRecipes(i, 1) = "Earth,Bast Parchment,Firesand,Twinkle Powder"
        AlchemyRecipes(i, 2) = "HQ1: Twinkle Shower x66,HQ2: Twinkle Shower x99"
        AlchemyRecipes(i, 3) = "25"

        i = i + 1
        AlchemyRecipes(i, 0) = "War Bow"
        AlchemyRecipes(i, 1) = "Wind,Carbon Fiber,Glass Fiber,Oak Lumber x2,Silk Cloth"
        AlchemyRecipes(i, 2) = "HQ: War Bow +1"
        AlchemyRecipes(i, 3) = "25 (Sub), Woodworking (58)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Copper Bullet x33"
        AlchemyRecipes(i, 1) = "Fire,Copper Ingot,Firesand"
        AlchemyRecipes(i, 2) = "HQ1: Copper Bullet x66,HQ2: Copper Bullet x99"
        AlchemyRecipes(i, 3) = "26, Goldsmithing (?)"

        ' Rank 26
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Minnow"
        AlchemyRecipes(i, 1) = "Fire,Brass Ingot,Glass Fiber,Sinking Minnow"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "26, Goldsmithing (10)"

        ' Rank 26
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Seito"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Mokuto,Muting Potion"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "26"

        i = i + 1
        AlchemyRecipes(i, 0) = "Blinding Potion"
        AlchemyRecipes(i, 1) = "Water,Crying Mustard,Poison Flour,Sleepshroom"
        AlchemyRecipes(i, 2) = "HQ1: Blinding Potion x2,HQ2: Blinding Potion x3,HQ3: Blinding Potion x4"
        AlchemyRecipes(i, 3) = "27"

        i = i + 1
        AlchemyRecipes(i, 0) = "Blinding Potion x2"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Water,Crying Mustard x2,Poison Flour x2,Sleepshroom x2,Triturator"
        AlchemyRecipes(i, 2) = "HQ1: Blinding Potion x4,HQ2: Blinding Potion x6,HQ3: Blinding Potion x8"
        AlchemyRecipes(i, 3) = "27"

        ' Rank 28
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Automaton Oil x3"
        AlchemyRecipes(i, 1) = "Water,Olive Oil,Plasma Oil,Polyflan Paper"
        ' The tier items carry a "+1" or "+2" in their names and also a quantity, as in "Automaton
        ' Oil +1 x3". The " xN" count is the last token of the entry and has to be read from the
        ' end of the string, after the name's own "+N" tag.
        AlchemyRecipes(i, 2) = "HQ1: Automaton Oil +1 x3,HQ2: Automaton Oil +2 x3"
        AlchemyRecipes(i, 3) = "28"

        i = i + 1
        AlchemyRecipes(i, 0) = "Blinding Potion x2"
        AlchemyRecipes(i, 1) = "Lightning,Mercury,Nebimonite"
        AlchemyRecipes(i, 2) = "HQ1: Blinding Potion x4,HQ2: Blinding Potion x6,HQ3: Blinding Potion x8"
        AlchemyRecipes(i, 3) = "28"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sairui-Ran x33"
        AlchemyRecipes(i, 1) = "Earth,Bast Parchment,Bird Egg,Bomb Ash,Kazham Peppers"
        AlchemyRecipes(i, 2) = "HQ1: Sairui-Ran x66,HQ2: Sairui-Ran x99"
        AlchemyRecipes(i, 3) = "28, Cooking (11)"


        ' Rank 29
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bast Parchment x12"
        AlchemyRecipes(i, 1) = "Lightning,Distilled Water,Elm Log,Moko Grass"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "29 (Sub), Woodworking (45)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Glass Fiber Fishing Rod"
        AlchemyRecipes(i, 1) = "Fire,Cotton Thread,Glass Fiber x4"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "29"

        i = i + 1
        AlchemyRecipes(i, 0) = "Silent Oil x2"
        AlchemyRecipes(i, 1) = "Water,Beeswax x2,Olive Oil"
        AlchemyRecipes(i, 2) = "HQ1: Silent Oil x4,HQ2: Silent Oil x6,HQ3: Silent Oil x8"
        AlchemyRecipes(i, 3) = "29"

        ' Rank 30
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Eye Drops x2"
        AlchemyRecipes(i, 1) = "Water,Ahriman Tears,Chamomile,Distilled Water"
        AlchemyRecipes(i, 2) = "HQ1: Eye Drops x4,HQ2: Eye Drops x6,HQ3: Eye Drops x8"
        AlchemyRecipes(i, 3) = "30"

        i = i + 1
        AlchemyRecipes(i, 0) = "Eye Drops x4"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Water,Ahriman Tears x2,Chamomile x2,Distilled Water,Triturator"
        ' This batch lists only two tiers, 8 and 12, on a base of 4. It stops at HQ2 even though
        ' the product is not a 33-item batch.
        AlchemyRecipes(i, 2) = "HQ1: Eye Drops x8,HQ2: Eye Drops x12"
        AlchemyRecipes(i, 3) = "30"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sieglinde Putty"
        AlchemyRecipes(i, 1) = "Earth,Flaxseed Oil x2,Shell Powder x2,Zinc Oxide"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "30"

        i = i + 1
        AlchemyRecipes(i, 0) = "Blind Bolt Heads x6"
        AlchemyRecipes(i, 1) = "Wind,Animal Glue,Blinding Potion,Bronze Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Blind Bolt Heads x8,HQ2: Blind Bolt Heads x10,HQ3: Blind Bolt Heads x12"
        AlchemyRecipes(i, 3) = "31, Smithing (14)"

        ' Rank 31
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Minnow"
        AlchemyRecipes(i, 1) = "Fire,Copper Ingot,Glass Fiber"
        AlchemyRecipes(i, 2) = "HQ: Sinking Minnow"
        AlchemyRecipes(i, 3) = "31, Goldsmithing (14)"


        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Kukri"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Kukri,Poison Potion"
        AlchemyRecipes(i, 2) = "HQ: Poison Kukri +1"
        AlchemyRecipes(i, 3) = "31"


        ' Rank 32
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Blind Dagger"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Blinding Potion,Bronze Dagger"
        AlchemyRecipes(i, 2) = "HQ: Blind Dagger +1"
        AlchemyRecipes(i, 3) = "32"

        ' Rank 33
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Busuto"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Poison Potion,Shinobi-Gatana"
        AlchemyRecipes(i, 2) = "HQ: Busuto +1"
        AlchemyRecipes(i, 3) = "33"

        i = i + 1
        AlchemyRecipes(i, 0) = "Moblin Putty"
        AlchemyRecipes(i, 1) = "Earth,Flaxseed Oil x2,Shell Powder x2,Zincite x3"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "33"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Cesti"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Lizard Cesti,Poison Potion"
        AlchemyRecipes(i, 2) = "HQ: Poison Cesti +1"
        AlchemyRecipes(i, 3) = "33"

        ' Rank 34
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Artificial Lens"
        AlchemyRecipes(i, 1) = "Fire,Glass Fiber x2"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "34"

        i = i + 1
        AlchemyRecipes(i, 0) = "Blind Knife"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Blinding Potion,Bronze Knife"
        AlchemyRecipes(i, 2) = "HQ: Blind Knife +1"
        AlchemyRecipes(i, 3) = "34"


        i = i + 1
        AlchemyRecipes(i, 0) = "Skeleton Key x2"
        AlchemyRecipes(i, 1) = "Earth,Animal Glue,Bat Fang x2,Carbon Fiber,Chicken Bone,Glass Fiber,Hecteyes Eye,Sheep Tooth"
        AlchemyRecipes(i, 2) = "HQ1: Skeleton Key x4,HQ2: Skeleton Key x6,HQ3: Skeleton Key x8"
        AlchemyRecipes(i, 3) = "34 (Sub), Bonecraft (43)"

        ' Rank 35
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Little Comet x33"
        AlchemyRecipes(i, 1) = "Earth,Bast Parchment x2,Firesand,Rain Lily"
        AlchemyRecipes(i, 2) = "HQ1: Little Comet x66,HQ2: Little Comet x99"
        AlchemyRecipes(i, 3) = "35"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Baghnakhs"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Baghnakhs,Poison Potion"
        AlchemyRecipes(i, 2) = "HQ: Poison Baghnakhs +1"
        AlchemyRecipes(i, 3) = "35"

        ' Rank 36
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Freshwater Aquarium"
        AlchemyRecipes(i, 1) = "Light,Freshwater Set,Glass Sheet,Oak Lumber,Petrified Log,Pipira x3,Sieglinde Putty"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "36 (Sub), Woodworking (80)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Polyflan Paper x33"
        AlchemyRecipes(i, 1) = "Earth,Polyflan"
        AlchemyRecipes(i, 2) = "HQ1: Polyflan Paper x66,HQ2: Polyflan Paper x99"
        AlchemyRecipes(i, 3) = "36"

        i = i + 1
        AlchemyRecipes(i, 0) = "Prism Powder x8"
        AlchemyRecipes(i, 1) = "Light,Ahriman Lens,Glass Fiber x2"
        AlchemyRecipes(i, 2) = "HQ1: Prism Powder x10,HQ2: Prism Powder x11,HQ3: Prism Powder x12"
        AlchemyRecipes(i, 3) = "36"

        ' Rank 37
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Jusatsu x33"
        AlchemyRecipes(i, 1) = "Dark,Bast Parchment,Beastman Blood,Black Ink"
        AlchemyRecipes(i, 2) = "HQ1: Jusatsu x66,HQ2: Jusatsu x99"
        AlchemyRecipes(i, 3) = "37"

        ' Rank 38
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bronze Bullet x33"
        AlchemyRecipes(i, 1) = "Fire,Bronze Ingot,Firesand"
        AlchemyRecipes(i, 2) = "HQ1: Bronze Bullet x66,HQ2: Bronze Bullet x99"
        AlchemyRecipes(i, 3) = "38, Smithing (13)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Chimera Blood"
        AlchemyRecipes(i, 1) = "Lightning,Lesser Chigoe"
        AlchemyRecipes(i, 2) = "HQ1: Chimera Blood x2,HQ2: Chimera Blood x3"
        ' This row has two tiers (2 and 3 on a base of 1), which shows that short tier lists are
        ' not limited to batch products.
        AlchemyRecipes(i, 3) = "38"

        i = i + 1
        AlchemyRecipes(i, 0) = "Chimera Blood x3"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Lightning,Lesser Chigoe x3,Triturator"
        AlchemyRecipes(i, 2) = "HQ1: Chimera Blood x6,HQ2: Chimera Blood x9"
        AlchemyRecipes(i, 3) = "38"

        i = i + 1
        AlchemyRecipes(i, 0) = "Kongou Inaho x33"
        AlchemyRecipes(i, 1) = "Earth,Bamboo Stick,Copper Nugget,Firesand"
        AlchemyRecipes(i, 2) = "HQ1: Kongou Inaho x66,HQ2: Kongou Inaho x99"
        AlchemyRecipes(i, 3) = "38, Woodworking (31)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Claws"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Claws,Poison Potion"
        AlchemyRecipes(i, 2) = "HQ: Poison Claws +1"
        AlchemyRecipes(i, 3) = "38"

        ' Rank 39
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Firesand x3"
        AlchemyRecipes(i, 1) = "Earth,Bomb Ash x2,Yuhtunga Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Firesand x6,HQ2: Firesand x9,HQ3: Firesand x12"
        AlchemyRecipes(i, 3) = "39"

        i = i + 1
        AlchemyRecipes(i, 0) = "Inferno Sword"
        AlchemyRecipes(i, 1) = "Earth,Firesand,Slime Oil,Two-Handed Sword"
        AlchemyRecipes(i, 2) = "HQ: Hellfire Sword"
        AlchemyRecipes(i, 3) = "39"

        i = i + 1
        AlchemyRecipes(i, 0) = "Living Key x2"
        AlchemyRecipes(i, 1) = "Water,Beeswax,Malboro Vine,Slime Oil"
        AlchemyRecipes(i, 2) = "HQ1: Living Key x4,HQ2: Living Key x6,HQ3: Living Key x8"
        AlchemyRecipes(i, 3) = "39"

        i = i + 1
        AlchemyRecipes(i, 0) = "Plasma Oil x33"
        ' The Iatrochemistry key item is the first entry in column 1. The count of 33 on the
        ' product comes from column 0; it is not worked out from the ingredient counts.
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Water,Flan Meat x2,Mercury"
        AlchemyRecipes(i, 2) = "HQ1: Plasma Oil x66,HQ2: Plasma Oil x99"
        AlchemyRecipes(i, 3) = "39"

        ' Rank 40
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Brimsand x2"
        AlchemyRecipes(i, 1) = "Alchemic Ensorcellment (Key Item),Earth,Bomb Ash x3,Dark Anima,Fire Anima,Sulfur,Water Anima"
        AlchemyRecipes(i, 2) = "HQ1: Brimsand x4,HQ2: Brimsand x6,HQ3: Brimsand x8"
        AlchemyRecipes(i, 3) = "40"

        i = i + 1
        AlchemyRecipes(i, 0) = "Dried Mugwort"
        AlchemyRecipes(i, 1) = "Ice,Fresh Mugwort x8"
        AlchemyRecipes(i, 2) = "HQ1: Dried Mugwort x2,HQ2: Dried Mugwort x3,HQ3: Dried Mugwort x4"
        AlchemyRecipes(i, 3) = "40 (Sub), Cooking (59)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Firesand x2"
        AlchemyRecipes(i, 1) = "Earth,Bomb Ash x2,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Firesand x4,HQ2: Firesand x6,HQ3: Firesand x8"
        AlchemyRecipes(i, 3) = "40"

        i = i + 1
        AlchemyRecipes(i, 0) = "Firesand x4"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Earth,Bomb Ash x4,Sulfur x2,Triturator"
        AlchemyRecipes(i, 2) = "HQ1: Firesand x8,HQ2: Firesand x12"
        AlchemyRecipes(i, 3) = "40"

        i = i + 1
        AlchemyRecipes(i, 0) = "Potion"
        AlchemyRecipes(i, 1) = "Water,Distilled Water,Lizard Tail,Sage"
        ' Each tier here is a separate item (Potion +1, Potion +2 and Potion +3) with no " xN"
        ' count, so each tier yields one item.
        AlchemyRecipes(i, 2) = "HQ1: Potion +1,HQ2: Potion +2,HQ3: Potion +3"
        AlchemyRecipes(i, 3) = "40"

        i = i + 1
        AlchemyRecipes(i, 0) = "Potion Drop"
        ' With the Concoction key item, the crystal changes from Water in the Potion row above to
        ' Fire, while the other ingredients stay the same. A key item can therefore change the
        ' crystal of an otherwise equal recipe.
        AlchemyRecipes(i, 1) = "Concoction (Key Item),Fire,Distilled Water,Lizard Tail,Sage"
        AlchemyRecipes(i, 2) = "HQ1: Potion Drop x2,HQ2: Potion Drop x3,HQ3: Potion Drop x4"
        AlchemyRecipes(i, 3) = "40"


        ' Rank 41
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Brimsand x2"
        AlchemyRecipes(i, 1) = "Alchemic Ensorcellment (Key Item),Earth,Cluster Ash,Dark Anima,Fire Anima,Sulfur,Water Anima"
        AlchemyRecipes(i, 2) = "HQ1: Brimsand x4,HQ2: Brimsand x6,HQ3: Brimsand x8"
        AlchemyRecipes(i, 3) = "41"

        i = i + 1
        AlchemyRecipes(i, 0) = "Bullet x33"
        AlchemyRecipes(i, 1) = "Fire,Brass Ingot,Firesand"
        AlchemyRecipes(i, 2) = "HQ1: Bullet x66,HQ2: Bullet x99"
        AlchemyRecipes(i, 3) = "41, Goldsmithing (18)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cursed Diechlings"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk,Darksteel Cuisses,Platinum Ingot,Platinum Sheet"
        ' The "-1" is part of the high-quality item's name, not a quantity or a level. Only a
        ' trailing " xN" marks a count.
        AlchemyRecipes(i, 2) = "HQ: Cursed Diechlings -1"
        AlchemyRecipes(i, 3) = "41 (Sub), Goldsmithing (93)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cursed Handschuhs"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk,Darksteel Gauntlets,Platinum Ingot x2"
        AlchemyRecipes(i, 2) = "HQ: Cursed Handschuhs -1"
        AlchemyRecipes(i, 3) = "41 (Sub), Goldsmithing (96)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cursed Schaller"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk,Copper Ingot,Darksteel Sheet,Gold Ingot,Platinum Chain,Platinum Sheet,Sheep Leather"
        AlchemyRecipes(i, 2) = "HQ: Cursed Schaller -1"
        ' Two subcrafts follow "(Sub)". A row can list any number of "Name (level)" parts, and
        ' each part has to be split off at its commas.
        AlchemyRecipes(i, 3) = "41 (Sub), Goldsmithing (97), Smithing (51)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cursed Schuhs"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x2,Darksteel Sabatons,Platinum Ingot x2"
        AlchemyRecipes(i, 2) = "HQ: Cursed Schuhs -1"
        AlchemyRecipes(i, 3) = "41 (Sub), Goldsmithing (94)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Firesand x2"
        AlchemyRecipes(i, 1) = "Earth,Cluster Ash,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Firesand x4,HQ2: Firesand x6,HQ3: Firesand x8"
        AlchemyRecipes(i, 3) = "41"


        i = i + 1
        AlchemyRecipes(i, 0) = "Igqira Manillas"
        AlchemyRecipes(i, 1) = "Earth,Avatar Blood,Bugard Tusk,Garnet,Manticore Hair,Uragnite Shell"
        AlchemyRecipes(i, 2) = "HQ: Genie Manillas"
        AlchemyRecipes(i, 3) = "41 (Sub), Bonecraft (93), Leathercraft (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Prism Powder x6"
        AlchemyRecipes(i, 1) = "Light,Artificial Lens,Glass Fiber x2"
        AlchemyRecipes(i, 2) = "HQ1: Prism Powder x8,HQ2: Prism Powder x10,HQ3: Prism Powder x12"
        AlchemyRecipes(i, 3) = "41"

        i = i + 1
        ' This Trituration batch has no high-quality result, while the single-batch Prism Powder
        ' row above has three tiers. A batch row does not take on the tiers of its single form.
        AlchemyRecipes(i, 0) = "Prism Powder x12"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Light,Artificial Lens x2,Glass Fiber x4,Triturator"
        AlchemyRecipes(i, 2) = "None"
        ' The batch doubles both Artificial Lens, from 1 to 2, and Glass Fiber, from 2 to 4, which
        ' gives Prism Powder x12 from a base of 6.
        AlchemyRecipes(i, 3) = "41"


        ' Rank 42
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bokuto"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Blinding Potion,Shinobi-Gatana"
        AlchemyRecipes(i, 2) = "HQ: Bokuto +1"
        AlchemyRecipes(i, 3) = "42"

        i = i + 1
        AlchemyRecipes(i, 0) = "Inferno Axe"
        AlchemyRecipes(i, 1) = "Earth,Butterfly Axe,Firesand,Slime Oil"
        AlchemyRecipes(i, 2) = "HQ: Hellfire Axe"
        AlchemyRecipes(i, 3) = "42"

        i = i + 1
        AlchemyRecipes(i, 0) = "Prominence Sword"
        AlchemyRecipes(i, 1) = "Earth,Brimsand,Inferno Sword,Slime Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "42"

        i = i + 1
        AlchemyRecipes(i, 0) = "Vitriol"
        AlchemyRecipes(i, 1) = "Water,Dhalmel,Saliva"
        AlchemyRecipes(i, 2) = "HQ1: Vitriol x2,HQ2: Vitriol x3,HQ3: Vitriol x4"
        AlchemyRecipes(i, 3) = "42"

        ' Rank 43
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Invitriol"
        AlchemyRecipes(i, 1) = "Alchemic Ensorcellment (Key Item),Water,Dark Anima,Fire Anima,Treant Bulb x2,Water Anima"
        AlchemyRecipes(i, 2) = "HQ1: Invitriol x2,HQ2: Invitriol x3,HQ3: Invitriol x4"
        AlchemyRecipes(i, 3) = "43"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Katars"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Katars,Poison Potion"
        AlchemyRecipes(i, 2) = "HQ: Poison Katars +1"
        AlchemyRecipes(i, 3) = "43"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sheep Chammy"
        AlchemyRecipes(i, 1) = "Dark,Clot Plasma,Distilled Water,Sheepskin,Willow Log"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "43 (Sub), Leathercraft (66)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sheep Chammy"
        AlchemyRecipes(i, 1) = "Dark,Clot Plasma,Distilled Water,Sheepskin,Windurstian Tea Leaves"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "43 (Sub), Leathercraft (65)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sparkling Hand x33"
        AlchemyRecipes(i, 1) = "Light,Parchment,Prism Powder,Silver Ingot,Twinkle Powder"
        AlchemyRecipes(i, 2) = "HQ1: Sparkling Hand x66,HQ2: Sparkling Hand x99"
        AlchemyRecipes(i, 3) = "43, Goldsmithing (18)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Vitriol"
        AlchemyRecipes(i, 1) = "Water,Treant Bulb x2"
        AlchemyRecipes(i, 2) = "HQ1: Vitriol x2,HQ2: Vitriol x3,HQ3: Vitriol x4"
        AlchemyRecipes(i, 3) = "43"

        i = i + 1
        AlchemyRecipes(i, 0) = "Vitriol x3"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Water,Treant Bulb x6,Triturator"
        AlchemyRecipes(i, 2) = "HQ1: Vitriol x6,HQ2: Vitriol x9,HQ3: Vitriol x12"
        AlchemyRecipes(i, 3) = "43"

        ' Rank 44
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Fire Arrowheads x6"
        AlchemyRecipes(i, 1) = "Fire,Grass Cloth,Iron Ingot,Slime Oil"
        AlchemyRecipes(i, 2) = "HQ1: Fire Arrowheads x8,HQ2: Fire Arrowheads x10,HQ3: Fire Arrowheads x12"
        AlchemyRecipes(i, 3) = "44, Smithing (23)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Flame Claymore"
        AlchemyRecipes(i, 1) = "Earth,Claymore,Firesand,Slime Oil"
        AlchemyRecipes(i, 2) = "HQ: Burning Claymore"
        AlchemyRecipes(i, 3) = "44"

        i = i + 1
        AlchemyRecipes(i, 0) = "Potion Tank"
        AlchemyRecipes(i, 1) = "Earth,Brass Tank,Potion x4,Sheep Leather"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "44, Leathercraft (1)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Strobe x12"
        ' Rows with a product count of 12 and the Iatrochemistry key item list "None" for
        ' high-quality results. The Goldsmithing level shown after the comma is separate from the
        ' main level, which comes first.
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Glass Sheet,Orobon Lure,Plasma Oil,Polyflan,Silver Sheet"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "44, Goldsmithing (4)"

        ' Rank 45
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Acid Bolt Heads x6"
        AlchemyRecipes(i, 1) = "Wind,Animal Glue,Bronze Ingot,Vitriol"
        AlchemyRecipes(i, 2) = "HQ1: Acid Bolt Heads x8,HQ2: Acid Bolt Heads x10,HQ3: Acid Bolt Heads x12"
        AlchemyRecipes(i, 3) = "45, Smithing (14)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Acid Dagger"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Mythril Dagger,Vitriol"
        AlchemyRecipes(i, 2) = "HQ: Corrosive Dagger"
        AlchemyRecipes(i, 3) = "45"

        i = i + 1
        AlchemyRecipes(i, 0) = "Carbon Fiber x3"
        AlchemyRecipes(i, 1) = "Lightning,Bomb Ash x4"
        AlchemyRecipes(i, 2) = "HQ1: Carbon Fiber x6,HQ2: Carbon Fiber x9,HQ3: Carbon Fiber x12"
        AlchemyRecipes(i, 3) = "45"

        i = i + 1
        AlchemyRecipes(i, 0) = "Iron Bullet x33"
        AlchemyRecipes(i, 1) = "Fire,Firesand,Iron Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Iron Bullet x66,HQ2: Iron Bullet x99"
        AlchemyRecipes(i, 3) = "45, Smithing (22)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Prominence Axe"
        AlchemyRecipes(i, 1) = "Earth,Brimsand,Inferno Axe,Slime Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "45"

        i = i + 1
        AlchemyRecipes(i, 0) = "Shrimp Lantern"
        AlchemyRecipes(i, 1) = "Fire,Beeswax,Moblin Putty,Moblumin Sheet,Tin Ingot"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "45 (Sub), Goldsmithing (74), Smithing (31)"

        ' Rank 46
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Black Cotehardie"
        AlchemyRecipes(i, 1) = "Earth,Beak Jerkin,Black Ink,Fiend Blood,Malboro Fiber,Mistletoe,Ram Leather,Tiger Leather,Velvet Robe"
        AlchemyRecipes(i, 2) = "HQ: Flora Cotehardie"
        AlchemyRecipes(i, 3) = "46 (Sub), Leathercraft (70), Clothcraft (41)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Blue Cotehardie"
        AlchemyRecipes(i, 1) = "Earth,Beak Jerkin,Beetle Blood,Fiend Blood,Malboro Fiber,Mistletoe,Ram Leather,Tiger Leather,Velvet Robe"
        AlchemyRecipes(i, 2) = "HQ: Blue Cotehardie +1"
        AlchemyRecipes(i, 3) = "46 (Sub), Leathercraft (80), Clothcraft (41)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Carbon Fiber x3"
        AlchemyRecipes(i, 1) = "Lightning,Bomb Ash,Cluster Ash"
        AlchemyRecipes(i, 2) = "HQ1: Carbon Fiber x6,HQ2: Carbon Fiber x9,HQ3: Carbon Fiber x12"
        AlchemyRecipes(i, 3) = "46"

        i = i + 1
        AlchemyRecipes(i, 0) = "Fire Sword"
        AlchemyRecipes(i, 1) = "Earth,Firesand,Iron Sword,Slime Oil"
        AlchemyRecipes(i, 2) = "HQ: Flame Sword"
        AlchemyRecipes(i, 3) = "46"

        i = i + 1
        AlchemyRecipes(i, 0) = "Meifu Goma x33"
        AlchemyRecipes(i, 1) = "Earth,Arrowwood Lumber,Cotton Thread,Firesand,Koma"
        AlchemyRecipes(i, 2) = "HQ1: Meifu Goma x66,HQ2: Meifu Goma x99"
        AlchemyRecipes(i, 3) = "46 (Sub), Woodworking (53), Clothcraft (11)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Stabilizer x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Black Ghost,Ebonite,Mythril Sheet,Sieglinde Putty,Water Tank"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "46, Goldsmithing (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Worm Lure"
        AlchemyRecipes(i, 1) = "Fire,Brass Ingot,Glass Fiber,Little Worm"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "46, Goldsmithing (12)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Worm Lure"
        AlchemyRecipes(i, 1) = "Fire,Animal Glue,Glass Fiber,Iron Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Frog Lure,HQ2: Shrimp Lure,HQ3: Lizard Lure"
        AlchemyRecipes(i, 3) = "46, Smithing (9)"

        ' Rank 47
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Acid Knife"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Mythril Knife,Vitriol"
        AlchemyRecipes(i, 2) = "HQ: Corrosive Knife"
        AlchemyRecipes(i, 3) = "47"

        i = i + 1
        AlchemyRecipes(i, 0) = "Flame Degen"
        AlchemyRecipes(i, 1) = "Earth,Degen,Firesand,Slime Oil"
        AlchemyRecipes(i, 2) = "HQ: Flame Degen +1"
        AlchemyRecipes(i, 3) = "47"

        i = i + 1
        AlchemyRecipes(i, 0) = "Frog Lure"
        AlchemyRecipes(i, 1) = "Fire,Brass Ingot,Copper Frog,Glass Fiber"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "47, Goldsmithing (12)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Vulcan Claymore"
        AlchemyRecipes(i, 1) = "Earth,Brimsand,Flame Claymore,Slime Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "47"

        ' Rank 48
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Fire Arrow x33"
        AlchemyRecipes(i, 1) = "Wind,Ash Lumber,Bird Feather x2,Grass Cloth,Iron Ingot,Slime Oil"
        AlchemyRecipes(i, 2) = "HQ1: Fire Arrow x66,HQ2: Fire Arrow x99"
        ' A "?" in place of a number marks a level that is not known. Any numeric parse of the
        ' value in brackets has to allow for a non-number here, for each subcraft.
        AlchemyRecipes(i, 3) = "48, Smithing (?), Woodworking (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Flashbulb x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Glass Fiber,Glass Sheet,Lamp Marimo,Sieglinde Putty,Water Tank"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "48, Goldsmithing (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Loudspeaker x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Baking Soda,Colibri Beak,Glass Sheet,Treant Bulb,Water Tank"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "48, Bonecraft (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Shrimp Lure"
        AlchemyRecipes(i, 1) = "Fire,Crayfish,Glass Fiber,Silver Ingot"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "48, Goldsmithing (21)"

        ' Rank 49
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Carbon Fishing Rod"
        AlchemyRecipes(i, 1) = "Light,Broken Carbon Rod"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "49"

        i = i + 1
        AlchemyRecipes(i, 0) = "Flame Blade"
        AlchemyRecipes(i, 1) = "Earth,Falchion,Firesand,Slime Oil"
        AlchemyRecipes(i, 2) = "HQ: Flame Blade +1"
        AlchemyRecipes(i, 3) = "49"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mana Booster x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Earth,Brass Tank,Fiend Blood,Imperial Cermet,Mana Wand,Mercury"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "49, Goldsmithing (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mana Converter x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Brass Tank x2,Coeurl Whisker,Imperial Cermet,Mercury"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "49, Goldsmithing (1)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Melt Dagger"
        AlchemyRecipes(i, 1) = "Water,Acid Dagger,Invitriol"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "49"

        i = i + 1
        AlchemyRecipes(i, 0) = "Vulcan Sword"
        AlchemyRecipes(i, 1) = "Earth,Brimsand,Fire Sword,Slime Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "49"

        ' Rank 50
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Ether"
        AlchemyRecipes(i, 1) = "Water,Bat Wing x2,Distilled Water,Dried Marjoram,Dryad Root"
        AlchemyRecipes(i, 2) = "HQ1: Ether +1,HQ2: Ether +2,HQ3: Ether +3"
        AlchemyRecipes(i, 3) = "50"

        i = i + 1
        AlchemyRecipes(i, 0) = "Ether Drop"
        AlchemyRecipes(i, 1) = "Concoction (Key Item),Fire,Bat Wing x2,Distilled Water,Dried Marjoram,Dryad Root"
        AlchemyRecipes(i, 2) = "HQ1: Ether Drop x2,HQ2: Ether Drop x3,HQ3: Ether Drop x4"
        AlchemyRecipes(i, 3) = "50"

        i = i + 1
        AlchemyRecipes(i, 0) = "Melt Knife"
        AlchemyRecipes(i, 1) = "Water,Acid Knife,Invitriol"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "50"

        i = i + 1
        AlchemyRecipes(i, 0) = "Vulcan Degen"
        AlchemyRecipes(i, 1) = "Earth,Brimsand,Flame Degen,Slime Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "50"

        ' Rank 51
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Acid Claws"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Mythril Claws,Vitriol"
        AlchemyRecipes(i, 2) = "HQ: Corrosive Claws"
        AlchemyRecipes(i, 3) = "51"

        i = i + 1
        AlchemyRecipes(i, 0) = "Gold Cuisses"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x2,Gold Ingot,Mercury,Ram Leather"
        AlchemyRecipes(i, 2) = "HQ: Gilt Cuisses"
        AlchemyRecipes(i, 3) = "51 (Sub), Goldsmithing (71)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hallowed Water"
        AlchemyRecipes(i, 1) = "Alchemic Purification (Key Item),Light,Distilled Water,Fire Anima,Ice Anima,Light Anima"
        AlchemyRecipes(i, 2) = "HQ1: Hallowed Water x2,HQ2: Hallowed Water x3,HQ3: Hallowed Water x4"
        AlchemyRecipes(i, 3) = "51"

        i = i + 1
        AlchemyRecipes(i, 0) = "Holy Water"
        AlchemyRecipes(i, 1) = "Light,Distilled Water"
        AlchemyRecipes(i, 2) = "HQ1: Holy Water x2,HQ2: Holy Water x3,HQ3: Holy Water x4"
        AlchemyRecipes(i, 3) = "51"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sakurafubuki"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk,Copper Ingot,Elm Lumber,Raptor Skin,Silk Thread,Tama-Hagane"
        AlchemyRecipes(i, 2) = "HQ: Sakurafubuki +1"
        AlchemyRecipes(i, 3) = "51 (Sub), Smithing (63), Woodworking (?)"

        ' Rank 52
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Blessed Mythril Sheet"
        AlchemyRecipes(i, 1) = "Light,Holy Water,Mythril Sheet"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "52"

        i = i + 1
        AlchemyRecipes(i, 0) = "Silver Bullet x33"
        AlchemyRecipes(i, 1) = "Fire,Firesand,Silver Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Silver Bullet x66,HQ2: Silver Bullet x99"
        AlchemyRecipes(i, 3) = "52, Goldsmithing (24)"

        i = i + 1
        AlchemyRecipes(i, 0) = "The Big One"
        AlchemyRecipes(i, 1) = "Ice,Animal Glue,Beeswax,Beetle Blood,Ebony Lumber,Gold Sheet,Mahogany Lumber,Saruta Cotton,Titanic Sawfish"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "52 (Sub), Woodworking (94), Goldsmithing (41)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Vulcan Blade"
        AlchemyRecipes(i, 1) = "Earth,Brimsand,Flame Blade,Slime Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "52"

        ' Rank 53
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Carbon Fishing Rod"
        AlchemyRecipes(i, 1) = "Fire,Carbon Fiber x4,Glass Fiber"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "53"

        i = i + 1
        AlchemyRecipes(i, 0) = "Grenade x4"
        AlchemyRecipes(i, 1) = "Earth,Ash Lumber,Bomb Ash x3,Firesand x2,Iron Ingot,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Grenade x6,HQ2: Grenade x9,HQ3: Grenade x12"
        AlchemyRecipes(i, 3) = "53, Smithing (21), Woodworking (1)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Grenade x4"
        AlchemyRecipes(i, 1) = "Earth,Ash Lumber,Bomb Ash x3,Firesand x2,Iron Ingot,Yuhtunga Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Grenade x6,HQ2: Grenade x9,HQ3: Grenade x12"
        AlchemyRecipes(i, 3) = "53, Smithing (?), Woodworking (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Holy Bolt Heads x6"
        AlchemyRecipes(i, 1) = "Wind,Bronze Ingot,Holy Water x2"
        AlchemyRecipes(i, 2) = "HQ1: Holy Bolt Heads x8,HQ2: Holy Bolt Heads x10,HQ3: Holy Bolt Heads x12"
        AlchemyRecipes(i, 3) = "53, Smithing (14)"

        ' Rank 54
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Ether Tank"
        AlchemyRecipes(i, 1) = "Earth,Brass Tank,Ether x4,Sheep Leather"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "54, Leathercraft (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Gold Armet"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x2,Copper Ingot,Gold Ingot,Mercury,Sheep Leather"
        AlchemyRecipes(i, 2) = "HQ: Gilt Armet"
        AlchemyRecipes(i, 3) = "54 (Sub), Goldsmithing (72)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Gold Gauntlets"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x2,Gold Ingot,Leather Gloves x2,Mercury"
        AlchemyRecipes(i, 2) = "HQ: Gilt Gauntlets"
        AlchemyRecipes(i, 3) = "54 (Sub), Goldsmithing (77)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Gold Sabatons"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x3,Gold Ingot,Mercury,Ram Leather x2"
        AlchemyRecipes(i, 2) = "HQ: Gilt Sabatons"
        AlchemyRecipes(i, 3) = "54 (Sub), Goldsmithing (74)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Grenade x4"
        AlchemyRecipes(i, 1) = "Earth,Ash Lumber,Cluster Ash,Firesand x2,Iron Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Grenade x6,HQ2: Grenade x9,HQ3: Grenade x12"
        AlchemyRecipes(i, 3) = "54, Smithing (?), Woodworking (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Holy Sword"
        AlchemyRecipes(i, 1) = "Light,Holy Water,Mythril Sword"
        AlchemyRecipes(i, 2) = "HQ: Holy Sword +1"
        AlchemyRecipes(i, 3) = "54"

        ' Rank 54
        '------------------------------------------------------------------------------------
        i = i + 1
        ' A single-tier "HQ:" result can still carry a count, as here: a base of 66 and a
        ' high-quality result of 99.
        AlchemyRecipes(i, 0) = "Hydro Pump x66"
        AlchemyRecipes(i, 1) = "Earth,Animal Glue,Bamboo Stick,Carbon Fiber,Chestnut Lumber,Coeurl Whisker,Water Cluster"
        AlchemyRecipes(i, 2) = "HQ: Hydro Pump x99"
        AlchemyRecipes(i, 3) = "54 (Sub), Woodworking (63)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Kilo Pump x66"
        AlchemyRecipes(i, 1) = "Earth,Animal Glue,Bamboo Stick,Carbon Fiber,Chestnut Lumber,Coeurl Whisker x2,Water Cluster"
        AlchemyRecipes(i, 2) = "HQ: Kilo Pump x99"
        AlchemyRecipes(i, 3) = "54 (Sub), Woodworking (76)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mega Pump x66"
        AlchemyRecipes(i, 1) = "Earth,Animal Glue,Bamboo Stick,Carbon Fiber,Chestnut Lumber,Coeurl Whisker x3,Water Cluster"
        AlchemyRecipes(i, 2) = "HQ: Mega Pump x99"
        AlchemyRecipes(i, 3) = "54 (Sub), Woodworking (84)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Melt Claws"
        AlchemyRecipes(i, 1) = "Water,Acid Claws,Invitriol"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "54"

        i = i + 1
        AlchemyRecipes(i, 0) = "Popstar x33"
        AlchemyRecipes(i, 1) = "Light,Bast Parchment,Firesand,Prism Powder,Twinkle Powder x2"
        AlchemyRecipes(i, 2) = "HQ1: Popstar x66,HQ2: Popstar x99"
        AlchemyRecipes(i, 3) = "54"

        ' Rank 55
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Analyzer x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Earth Anima,Glass Sheet,Hecteyes Eye,Homunculus Nerves,Plasma Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "55"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cursed Cuirass"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x3,Darksteel Cuirass,Orichalcum Ingot,Platinum Chain,Platinum Ingot,Platinum Sheet"
        AlchemyRecipes(i, 2) = "HQ: Cursed Cuirass -1"
        AlchemyRecipes(i, 3) = "55 (Sub), Goldsmithing (98)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Damage Gauge x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Glass Sheet,Hecteyes Eye,Homunculus Nerves,Light Anima,Plasma Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "55"

        i = i + 1
        AlchemyRecipes(i, 0) = "Heat Seeker x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Glass Sheet,Hecteyes Eye,Homunculus Nerves,Lightning Anima,Plasma Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "55"

        i = i + 1
        AlchemyRecipes(i, 0) = "Holy Mace"
        AlchemyRecipes(i, 1) = "Light,Holy Water,Mythril Mace"
        AlchemyRecipes(i, 2) = "HQ: Holy Mace +1"
        AlchemyRecipes(i, 3) = "55"

        i = i + 1
        AlchemyRecipes(i, 0) = "Inhibitor x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Fire Anima,Glass Sheet,Hecteyes Eye,Homunculus Nerves,Plasma Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "55"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mana Conserver x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Dark Anima,Glass Sheet,Hecteyes Eye,Homunculus Nerves,Plasma Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "55"

        i = i + 1
        AlchemyRecipes(i, 0) = "Pattern Reader x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Glass Sheet,Hecteyes Eye,Homunculus Nerves,Plasma Oil,Wind Anima"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "55"

        i = i + 1
        AlchemyRecipes(i, 0) = "Scanner x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Glass Sheet,Hecteyes Eye,Homunculus Nerves,Ice Anima,Plasma Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "55"

        i = i + 1
        AlchemyRecipes(i, 0) = "Stealth Screen x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Glass Sheet,Hecteyes Eye,Homunculus Nerves,Plasma Oil,Water Anima"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "55"

        i = i + 1
        AlchemyRecipes(i, 0) = "Yoto"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Shinobi-Gatana,Vitriol"
        AlchemyRecipes(i, 2) = "HQ: Yoto +1"
        AlchemyRecipes(i, 3) = "55"

        ' Rank 56
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Cermet Chunk"
        AlchemyRecipes(i, 1) = "Fire,Magic Pot Shard x4"
        AlchemyRecipes(i, 2) = "HQ1: Cermet Chunk x2,HQ2: Cermet Chunk x3,HQ3: Cermet Chunk x4"
        AlchemyRecipes(i, 3) = "56"

        i = i + 1
        AlchemyRecipes(i, 0) = "Glass Sheet"
        AlchemyRecipes(i, 1) = "Fire,Rock Salt,Shell Powder,Silica x6"
        AlchemyRecipes(i, 2) = "HQ1: Glass Sheet x2,HQ2: Glass Sheet x3,HQ3: Glass Sheet x4"
        AlchemyRecipes(i, 3) = "56"

        i = i + 1
        AlchemyRecipes(i, 0) = "Schwert"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk,Moonstone,Mythril Ingot,Steel Ingot x2"
        AlchemyRecipes(i, 2) = "HQ: Schwert +1"
        AlchemyRecipes(i, 3) = "56 (Sub), Smithing (71), Goldsmithing (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sleeping Potion"
        AlchemyRecipes(i, 1) = "Water,Chamomile,Poison Flour,Sleepshroom"
        AlchemyRecipes(i, 2) = "HQ1: Sleeping Potion x2,HQ2: Sleeping Potion x3,HQ3: Sleeping Potion x4"
        AlchemyRecipes(i, 3) = "56"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sleeping Potion x2"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Water,Chamomile x2,Poison Flour x2,Sleepshroom x2,Triturator"
        AlchemyRecipes(i, 2) = "HQ1: Sleeping Potion x4,HQ2: Sleeping Potion x6,HQ3: Sleeping Potion x8"
        AlchemyRecipes(i, 3) = "56"


        i = i + 1
        ' The "II" is part of the product name. The quantity is only the trailing " x12", so a
        ' reader must take the count from the end of the string and not from the first number it
        ' finds.
        AlchemyRecipes(i, 0) = "Stabilizer II x12"
        ' High Ebonite is made by a row much further down the list. Rows are ordered by level, not
        ' by dependency, so a product can be needed by a row that comes before the row that makes
        ' it.
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Black Ghost,High Ebonite,Mythril Sheet,Sieglinde Putty,Water Tank"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "56, Goldsmithing (?)"

        ' Rank 57
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Cermet Lance"
        AlchemyRecipes(i, 1) = "Fire,Ash Lumber x2,Cermet Chunk x2"
        AlchemyRecipes(i, 2) = "HQ: Cermet Lance +1"
        AlchemyRecipes(i, 3) = "57 (Sub), Woodworking (86)"


        i = i + 1
        AlchemyRecipes(i, 0) = "Earth Arrowheads x6"
        AlchemyRecipes(i, 1) = "Earth,Copper Ingot,Marid Tusk"
        AlchemyRecipes(i, 2) = "HQ1: Earth Arrowheads x8,HQ2: Earth Arrowheads x10,HQ3: Earth Arrowheads x12"
        AlchemyRecipes(i, 3) = "57, Bonecraft (44)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hosodachi"
        AlchemyRecipes(i, 1) = "Fire,Ash Lumber,Cermet Chunk,Iron Ingot x2,Raptor Skin,Silver Ingot,Silver Thread,Tama-Hagane"
        AlchemyRecipes(i, 2) = "HQ: Hosodachi +1"
        AlchemyRecipes(i, 3) = "57 (Sub), Goldsmithing (64), Leathercraft (40)"


        i = i + 1
        AlchemyRecipes(i, 0) = "Ice Arrowheads x6"
        AlchemyRecipes(i, 1) = "Ice,Cermet Chunk,Copper Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Ice Arrowheads x8,HQ2: Ice Arrowheads x10,HQ3: Ice Arrowheads x12"
        AlchemyRecipes(i, 3) = "57"

        i = i + 1
        AlchemyRecipes(i, 0) = "Lightning Arrowheads x6"
        AlchemyRecipes(i, 1) = "Lightning,Copper Ingot,Steel Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Lightning Arrowheads x8,HQ2: Lightning Arrowheads x10,HQ3: Lightning Arrowheads x12"
        AlchemyRecipes(i, 3) = "57, Smithing (33)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sacred Sword"
        AlchemyRecipes(i, 1) = "Light,Hallowed Water,Holy Sword"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "57"

        i = i + 1
        AlchemyRecipes(i, 0) = "Water Arrowheads x6"
        AlchemyRecipes(i, 1) = "Water,Copper Ingot,Merrow Scale"
        AlchemyRecipes(i, 2) = "HQ1: Water Arrowheads x8,HQ2: Water Arrowheads x10,HQ3: Water Arrowheads x12"
        AlchemyRecipes(i, 3) = "57, Bonecraft (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Wind Arrowheads x6"
        AlchemyRecipes(i, 1) = "Wind,Colibri Beak,Copper Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Wind Arrowheads x8,HQ2: Wind Arrowheads x10,HQ3: Wind Arrowheads x12"
        AlchemyRecipes(i, 3) = "57, Bonecraft (35)"

        ' Rank 58
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Holy Degen"
        AlchemyRecipes(i, 1) = "Light,Holy Water,Mythril Degen"
        AlchemyRecipes(i, 2) = "HQ: Holy Degen +1"
        AlchemyRecipes(i, 3) = "58"

        i = i + 1
        AlchemyRecipes(i, 0) = "Melt Katana"
        AlchemyRecipes(i, 1) = "Water,Invitriol,Yoto"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "58"

        i = i + 1
        AlchemyRecipes(i, 0) = "Quake Grenade x4"
        AlchemyRecipes(i, 1) = "Earth,Bomb Ash x3,Firesand x2,Iron Ingot x2,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Quake Grenade x6,HQ2: Quake Grenade x9,HQ3: Quake Grenade x12"
        AlchemyRecipes(i, 3) = "58, Smithing (29)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Quake Grenade x4"
        AlchemyRecipes(i, 1) = "Earth,Bomb Ash x3,Firesand x2,Iron Ingot x2,Yuhtunga Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Quake Grenade x6,HQ2: Quake Grenade x9,HQ3: Quake Grenade x12"
        AlchemyRecipes(i, 3) = "58, Smithing (29)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Quake Grenade x4"
        AlchemyRecipes(i, 1) = "Earth,Cluster Ash,Firesand x2,Iron Ingot x2,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Quake Grenade x6,HQ2: Quake Grenade x9,HQ3: Quake Grenade x12"
        AlchemyRecipes(i, 3) = "58, Smithing (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sacred Mace"
        AlchemyRecipes(i, 1) = "Light,Hallowed Water,Holy Mace"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "58"

        ' Rank 59
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bastokan Visor"
        AlchemyRecipes(i, 1) = "Fire,Centurion's Visor,Cermet Chunk"
        AlchemyRecipes(i, 2) = "HQ: Republic Visor"
        AlchemyRecipes(i, 3) = "59"

        i = i + 1
        AlchemyRecipes(i, 0) = "Bloody Aketon"
        AlchemyRecipes(i, 1) = "Earth,Dragon Blood,Gold Thread x2,Platinum Ingot,Rainbow Cloth,Saruta Cotton x2,Silk Cloth"
        AlchemyRecipes(i, 2) = "HQ: Carnage Aketon"
        AlchemyRecipes(i, 3) = "59 (Sub), Clothcraft (88), Goldsmithing (21)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cermet Chunk"
        AlchemyRecipes(i, 1) = "Fire,Golem Shard x2"
        AlchemyRecipes(i, 2) = "HQ1: Cermet Chunk x2,HQ2: Cermet Chunk x3,HQ3: Cermet Chunk x4"
        AlchemyRecipes(i, 3) = "59"

        i = i + 1
        AlchemyRecipes(i, 0) = "Death Scythe"
        AlchemyRecipes(i, 1) = "Fire,Darksteel Ingot x3,Fiend Blood,Grass Cloth,Steel Ingot,Yew Lumber"
        AlchemyRecipes(i, 2) = "HQ: Death Scythe +1"
        AlchemyRecipes(i, 3) = "59 (Sub), Smithing (93), Woodworking (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Homura"
        AlchemyRecipes(i, 1) = "Earth,Firesand,Nodachi,Slime Oil,Toad Oil"
        AlchemyRecipes(i, 2) = "HQ: Homura +1"
        AlchemyRecipes(i, 3) = "59"

        i = i + 1
        AlchemyRecipes(i, 0) = "Leucos Voulge"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk,Holly Lumber,Platinum Ingot,Super Cermet x2"
        AlchemyRecipes(i, 2) = "HQ: Leucos Voulge +1"
        AlchemyRecipes(i, 3) = "59, Goldsmithing (48), Woodworking (9)"


        i = i + 1
        AlchemyRecipes(i, 0) = "Loudspeaker II x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Baking Soda x2,Colibri Beak,Glass Sheet,Treant Bulb,Water Tank"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "59"

        i = i + 1
        AlchemyRecipes(i, 0) = "Rosenbogen"
        AlchemyRecipes(i, 1) = "Dark,Dryad Root,Fiend Blood,Leshonki Bulb,Mercury,Rapid Bow,Red Rose"
        AlchemyRecipes(i, 2) = "HQ: Rosenbogen +1"
        AlchemyRecipes(i, 3) = "59 (Sub), Woodworking (88)"

        ' Rank 60
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Cermet Chunk"
        AlchemyRecipes(i, 1) = "Fire,Doll Shard x2"
        AlchemyRecipes(i, 2) = "HQ1: Cermet Chunk x2,HQ2: Cermet Chunk x3,HQ3: Cermet Chunk x4"
        AlchemyRecipes(i, 3) = "60"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hi-Potion"
        AlchemyRecipes(i, 1) = "Water,Distilled Water,Malboro Vine,Sage x2"
        AlchemyRecipes(i, 2) = "HQ1: Hi-Potion +1,HQ2: Hi-Potion +2,HQ3: Hi-Potion +3"
        AlchemyRecipes(i, 3) = "60"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hi-Potion Drop"
        AlchemyRecipes(i, 1) = "Concoction (Key Item),Fire,Distilled Water,Malboro Vine,Sage x2"
        AlchemyRecipes(i, 2) = "HQ1: Hi-Potion Drop x2,HQ2: Hi-Potion Drop x3,HQ3: Hi-Potion Drop x4"
        AlchemyRecipes(i, 3) = "60"

        i = i + 1
        AlchemyRecipes(i, 0) = "Riot Grenade x4"
        AlchemyRecipes(i, 1) = "Earth,Bomb Ash x3,Bronze Sheet,Firesand x2,Paralysis Dust,Yuhtunga Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Riot Grenade x6,HQ2: Riot Grenade x9,HQ3: Riot Grenade x12"
        AlchemyRecipes(i, 3) = "60, Smithing (11)"

        ' Rank 61
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bastokan Finger Gauntlets"
        AlchemyRecipes(i, 1) = "Fire,Centurion's Finger Gauntlets,Cermet Chunk"
        AlchemyRecipes(i, 2) = "HQ: Republic Finger Gauntlets"
        AlchemyRecipes(i, 3) = "61"

        i = i + 1
        AlchemyRecipes(i, 0) = "Glass Fiber"
        AlchemyRecipes(i, 1) = "Fire,Flint Stone x8"
        AlchemyRecipes(i, 2) = "HQ1: Glass Fiber x2,HQ2: Glass Fiber x3,HQ3: Glass Fiber x4"
        AlchemyRecipes(i, 3) = "61"

        i = i + 1
        AlchemyRecipes(i, 0) = "Porcelain Flowerpot"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "61"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sacred Degen"
        AlchemyRecipes(i, 1) = "Light,Hallowed Water,Holy Degen"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "61"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Dust"
        AlchemyRecipes(i, 1) = "Lightning,Scorpion Claw x2"
        AlchemyRecipes(i, 2) = "HQ1: Venom Dust x2,HQ2: Venom Dust x3,HQ3: Venom Dust x4"
        AlchemyRecipes(i, 3) = "61"

        ' Rank 62
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Acid Baselard"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Mythril Baselard,Vitriol"
        AlchemyRecipes(i, 2) = "HQ: Corrosive Baselard"
        AlchemyRecipes(i, 3) = "62"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cermet Knife"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk,Oak Lumber"
        AlchemyRecipes(i, 2) = "HQ: Cermet Knife +1"
        AlchemyRecipes(i, 3) = "62"

        i = i + 1
        AlchemyRecipes(i, 0) = "Glass Fiber x3"
        AlchemyRecipes(i, 1) = "Fire,Meteorite"
        AlchemyRecipes(i, 2) = "HQ1: Glass Fiber x6,HQ2: Glass Fiber x9,HQ3: Glass Fiber x12"
        AlchemyRecipes(i, 3) = "62"

        i = i + 1
        AlchemyRecipes(i, 0) = "Koen"
        AlchemyRecipes(i, 1) = "Earth,Brimsand,Homura,Slime Oil,Toad Oil"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "62"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Dust"
        AlchemyRecipes(i, 1) = "Lightning,Istavrit"
        AlchemyRecipes(i, 2) = "HQ1: Venom Dust x2,HQ2: Venom Dust x3,HQ3: Venom Dust x4"
        AlchemyRecipes(i, 3) = "62"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Dust"
        AlchemyRecipes(i, 1) = "Lightning,Ogre Eel x2"
        AlchemyRecipes(i, 2) = "HQ1: Venom Dust x2,HQ2: Venom Dust x3,HQ3: Venom Dust x4"
        AlchemyRecipes(i, 3) = "62"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Dust x2"
        AlchemyRecipes(i, 1) = "Lightning,Monke-Onke"
        AlchemyRecipes(i, 2) = "HQ1: Venom Dust x4,HQ2: Venom Dust x6,HQ3: Venom Dust x8"
        AlchemyRecipes(i, 3) = "62"

        ' Rank 63
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Cermet Claws"
        AlchemyRecipes(i, 1) = "Fire,Beetle Jaw,Cermet Chunk"
        AlchemyRecipes(i, 2) = "HQ: Cermet Claws +1"
        AlchemyRecipes(i, 3) = "63, Bonecraft (16)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Ebonite x2"
        AlchemyRecipes(i, 1) = "Lightning,Flan Meat x2,Sulfur"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "63"

        i = i + 1
        AlchemyRecipes(i, 0) = "Riot Grenade x4"
        AlchemyRecipes(i, 1) = "Earth,Bomb Ash x3,Bronze Sheet,Firesand x2,Paralysis Dust,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Riot Grenade x6,HQ2: Riot Grenade x9,HQ3: Riot Grenade x12"
        AlchemyRecipes(i, 3) = "63, Smithing (11)"

        ' Rank 64
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Divine Sword"
        AlchemyRecipes(i, 1) = "Light,Broadsword,Holy Water x2"
        AlchemyRecipes(i, 2) = "HQ: Divine Sword +1"
        AlchemyRecipes(i, 3) = "64"

        i = i + 1
        AlchemyRecipes(i, 0) = "Riot Grenade x4"
        AlchemyRecipes(i, 1) = "Earth,Bronze Sheet,Cluster Ash,Firesand x2,Paralysis Dust,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Riot Grenade x6,HQ2: Riot Grenade x9,HQ3: Riot Grenade x12"
        AlchemyRecipes(i, 3) = "64, Smithing (11)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sleep Arrowheads x6"
        AlchemyRecipes(i, 1) = "Wind,Animal Glue,Bone Chip,Ram Horn,Sleeping Potion"
        AlchemyRecipes(i, 2) = "HQ1: Sleep Arrowheads x8,HQ2: Sleep Arrowheads x10,HQ3: Sleep Arrowheads x12"
        AlchemyRecipes(i, 3) = "64, Bonecraft (43)"

        ' Rank 65
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bastokan Cuisses"
        AlchemyRecipes(i, 1) = "Fire,Centurion's Cuisses,Cermet Chunk"
        AlchemyRecipes(i, 2) = "HQ: Republic Cuisses"
        AlchemyRecipes(i, 3) = "65"

        i = i + 1
        AlchemyRecipes(i, 0) = "Chocotonic x3"
        AlchemyRecipes(i, 1) = "Water,Distilled Water,Gysahl Greens,Yellow Ginseng"
        AlchemyRecipes(i, 2) = "HQ1: Chocotonic x6,HQ2: Chocotonic x9,HQ3: Chocotonic x12"
        AlchemyRecipes(i, 3) = "65"

        i = i + 1
        AlchemyRecipes(i, 0) = "Ice Arrow x33"
        AlchemyRecipes(i, 1) = "Ice,Cermet Chunk,Insect Wing x2,Maple Lumber"
        AlchemyRecipes(i, 2) = "HQ1: Ice Arrow x66,HQ2: Ice Arrow x99"
        AlchemyRecipes(i, 3) = "65, Woodworking (8)"

        i = i + 1

        AlchemyRecipes(i, 0) = "Konron Hassen x33"
        ' This batch lists Bomb Ash, Copper Nugget and Firesand, all of which are made elsewhere
        ' in this table.
        AlchemyRecipes(i, 1) = "Earth,Bast Parchment,Bomb Ash,Copper Nugget,Firesand"
        AlchemyRecipes(i, 2) = "HQ1: Konron Hassen x66,HQ2: Konron Hassen x99"
        AlchemyRecipes(i, 3) = "65, Woodworking (28)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Lightning Arrow x33"
        AlchemyRecipes(i, 1) = "Lightning,Arrowwood Lumber,Insect Wing x2,Steel Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Lightning Arrow x66,HQ2: Lightning Arrow x99"
        AlchemyRecipes(i, 3) = "65, Woodworking (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Lightning Arrow x33"
        AlchemyRecipes(i, 1) = "Lightning,Insect Wing x2,Maple Lumber,Steel Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Lightning Arrow x66,HQ2: Lightning Arrow x99"
        AlchemyRecipes(i, 3) = "65, Woodworking (8)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Melt Baselard"
        AlchemyRecipes(i, 1) = "Water,Acid Baselard,Invitriol"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "65"

        i = i + 1
        AlchemyRecipes(i, 0) = "Silver Nugget x9"
        AlchemyRecipes(i, 1) = "Fire,Panacea,Silver Leaf"
        AlchemyRecipes(i, 2) = "HQ: Silver Nugget x12"
        AlchemyRecipes(i, 3) = "65"

        i = i + 1
        AlchemyRecipes(i, 0) = "Single Hook Fishing Rod"
        AlchemyRecipes(i, 1) = "Light,Broken Single-Hook Rod"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "65"

        ' Rank 66
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bastokan Greaves"
        AlchemyRecipes(i, 1) = "Fire,Centurion's Greaves,Cermet Chunk"
        AlchemyRecipes(i, 2) = "HQ: Republic Greaves"
        AlchemyRecipes(i, 3) = "66"

        i = i + 1
        AlchemyRecipes(i, 0) = "Battery x99"
        AlchemyRecipes(i, 1) = "Water,Cermet Chunk,Copper Ingot,Distilled Water,Lightning Cluster,Rock Salt,Tin Ingot"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "66, Smithing (6)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hallowed Sword"
        AlchemyRecipes(i, 1) = "Light,Divine Sword,Hallowed Water"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "66"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hanger"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x2,Gold Ingot"
        AlchemyRecipes(i, 2) = "HQ: Hanger +1"
        AlchemyRecipes(i, 3) = "66, Goldsmithing (39)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Remedy Ointment x3"
        AlchemyRecipes(i, 1) = "Fire,Distilled Water,Dried Marjoram,Qutrub Bandage,White Honey"
        AlchemyRecipes(i, 2) = "HQ1: Remedy Ointment x6,HQ2: Remedy Ointment x9,HQ3: Remedy Ointment x12"
        AlchemyRecipes(i, 3) = "66"

        ' Rank 67
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Acid Kukri"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Mythril Kukri,Vitriol"
        AlchemyRecipes(i, 2) = "HQ: Corrosive Kukri"
        AlchemyRecipes(i, 3) = "67"

        i = i + 1
        AlchemyRecipes(i, 0) = "Bastokan Scale Mail"
        AlchemyRecipes(i, 1) = "Fire,Centurion's Scale Mail,Cermet Chunk"
        AlchemyRecipes(i, 2) = "HQ: Republic Scale Mail"
        AlchemyRecipes(i, 3) = "67"


        i = i + 1
        AlchemyRecipes(i, 0) = "Sleep Bolt Heads x6"
        AlchemyRecipes(i, 1) = "Wind,Animal Glue,Bronze Ingot,Sleeping Potion"
        AlchemyRecipes(i, 2) = "HQ1: Sleep Bolt Heads x8,HQ2: Sleep Bolt Heads x10,HQ3: Sleep Bolt Heads x12"
        AlchemyRecipes(i, 3) = "67, Smithing (14)"

        ' Rank 68
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Cermet Sword"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x2,Tiger Leather"
        AlchemyRecipes(i, 2) = "HQ: Cermet Sword +1"
        AlchemyRecipes(i, 3) = "68"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hyper Potion"
        AlchemyRecipes(i, 1) = "Water,Flytrap Leaf,Hecteyes Eye,Movalpolos Water,Sage x2"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "68"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Potion"
        AlchemyRecipes(i, 1) = "Water,Mercury,Venom Dust"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "68"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Potion x3"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Water,Mercury x3,Triturator,Venom Dust x3"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "68"

        ' Rank 69
        '------------------------------------------------------------------------------------

        i = i + 1
        AlchemyRecipes(i, 0) = "Hi-Ether"
        AlchemyRecipes(i, 1) = "Water,Bat Wing x4,Distilled Water,Dried Marjoram x2,Dryad Root"
        AlchemyRecipes(i, 2) = "HQ1: Hi-Ether +1,HQ2: Hi-Ether +2,HQ3: Hi-Ether +3"
        AlchemyRecipes(i, 3) = "69"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hi-Ether Drop"
        AlchemyRecipes(i, 1) = "Concoction (Key Item),Fire,Bat Wing x4,Distilled Water,Dried Marjoram x2,Dryad Root"
        AlchemyRecipes(i, 2) = "HQ1: Hi-Ether Drop x2,HQ2: Hi-Ether Drop x3,HQ3: Hi-Ether Drop x4"
        AlchemyRecipes(i, 3) = "69"


        i = i + 1
        AlchemyRecipes(i, 0) = "Melt Kukri"
        AlchemyRecipes(i, 1) = "Water,Acid Kukri,Invitriol"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "69"

        i = i + 1
        AlchemyRecipes(i, 0) = "Remedy x2"
        AlchemyRecipes(i, 1) = "Water,Boyahda Moss,Chamomile,Distilled Water,Dried Marjoram,Honey,Mistletoe,Sage,Wijnruit"
        AlchemyRecipes(i, 2) = "HQ1: Remedy x4,HQ2: Remedy x6,HQ3: Remedy x8"
        AlchemyRecipes(i, 3) = "69"

        i = i + 1
        AlchemyRecipes(i, 0) = "Single Hook Fishing Rod"
        AlchemyRecipes(i, 1) = "Fire,Carbon Fiber x5,Glass Fiber x2"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "69"


        ' Rank 70
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Brilliant Snow x33"
        AlchemyRecipes(i, 1) = "Ice,Distilled Water,Glass Fiber,Holy Water,Sheep Leather,Rock Salt"
        AlchemyRecipes(i, 2) = "HQ1: Brilliant Snow x66,HQ2: Brilliant Snow x99"
        AlchemyRecipes(i, 3) = "70, Leathercraft (10)"


        i = i + 1
        AlchemyRecipes(i, 0) = "Saber"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x3,Tiger Leather"
        AlchemyRecipes(i, 2) = "HQ: Saber +1"
        AlchemyRecipes(i, 3) = "70"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Knife"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Darksteel Knife,Venom Potion"
        AlchemyRecipes(i, 2) = "HQ: Venom Knife +1"
        AlchemyRecipes(i, 3) = "70"


        ' Rank 71
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Holy Maul"
        AlchemyRecipes(i, 1) = "Light,Holy Water,Maul"
        AlchemyRecipes(i, 2) = "HQ: Holy Maul +1"
        AlchemyRecipes(i, 3) = "71"

        i = i + 1
        AlchemyRecipes(i, 0) = "Imperial Cermet"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x2,Silica"
        AlchemyRecipes(i, 2) = "HQ1: Imperial Cermet x2,HQ2: Imperial Cermet x3,HQ3: Imperial Cermet x4"
        AlchemyRecipes(i, 3) = "71"


        i = i + 1
        AlchemyRecipes(i, 0) = "Rainbow Powder x6"
        AlchemyRecipes(i, 1) = "Light,Glass Fiber x2,Wamoura Scale"
        AlchemyRecipes(i, 2) = "HQ1: Rainbow Powder x8,HQ2: Rainbow Powder x10,HQ3: Rainbow Powder x12"
        AlchemyRecipes(i, 3) = "71"

        i = i + 1
        AlchemyRecipes(i, 0) = "Rainbow Powder x12"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Light,Glass Fiber x4,Triturator,Wamoura Scale x2"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "71"


        i = i + 1
        AlchemyRecipes(i, 0) = "Spartan Bullet x33"
        AlchemyRecipes(i, 1) = "Fire,Bronze Ingot,Copper Ingot,Firesand,Twinkle Powder"
        AlchemyRecipes(i, 2) = "HQ1: Spartan Bullet x66,HQ2: Spartan Bullet x99"
        AlchemyRecipes(i, 3) = "71, Smithing (13)"


        ' Rank 72
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Halcyon Rod"
        AlchemyRecipes(i, 1) = "Light,Broken Halcyon Rod"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "72"

        i = i + 1
        AlchemyRecipes(i, 0) = "Paralysis Dust"
        AlchemyRecipes(i, 1) = "Lightning,Puffball x2"
        AlchemyRecipes(i, 2) = "HQ1: Paralysis Dust x2,HQ2: Paralysis Dust x3,HQ3: Paralysis Dust x4"
        AlchemyRecipes(i, 3) = "72"

        i = i + 1
        AlchemyRecipes(i, 0) = "Paralysis Dust x2"
        AlchemyRecipes(i, 1) = "Lightning,Three-Eyed Fish"
        AlchemyRecipes(i, 2) = "HQ1: Paralysis Dust x4,HQ2: Paralysis Dust x6,HQ3: Paralysis Dust x8"
        AlchemyRecipes(i, 3) = "72"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Claws"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Darksteel Claws,Venom Potion"
        AlchemyRecipes(i, 2) = "HQ: Venom Claws +1"
        AlchemyRecipes(i, 3) = "72"

        ' Rank 73
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Aquan Slayer"
        AlchemyRecipes(i, 1) = "Dark,Ameretat Vine,Bird Blood,Darksteel Kilij"
        AlchemyRecipes(i, 2) = "HQ: Marine Slayer"
        AlchemyRecipes(i, 3) = "73"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cutlass"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x3,Darksteel Ingot"
        AlchemyRecipes(i, 2) = "HQ: Cutlass +1"
        AlchemyRecipes(i, 3) = "73, Smithing (45)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mythril Nugget x9"
        AlchemyRecipes(i, 1) = "Fire,Mythril Leaf,Panacea"
        AlchemyRecipes(i, 2) = "HQ: Mythril Nugget x12"
        AlchemyRecipes(i, 3) = "73"

        i = i + 1
        AlchemyRecipes(i, 0) = "Vermin Slayer"
        AlchemyRecipes(i, 1) = "Dark,Ameretat Vine,Darksteel Kilij,Lizard Blood"
        AlchemyRecipes(i, 2) = "HQ: Insect Slayer"
        AlchemyRecipes(i, 3) = "73"

        ' Rank 74
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Airborne x33"
        AlchemyRecipes(i, 1) = "Earth,Bast Parchment,Bomb Ash,Firesand x2,Goblin Doll,Silk Cloth"
        AlchemyRecipes(i, 2) = "HQ1: Airborne x66,HQ2: Airborne x99"
        AlchemyRecipes(i, 3) = "74, Clothcraft (41), Woodworking (26)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sacred Maul"
        AlchemyRecipes(i, 1) = "Light,Hallowed Water,Holy Maul"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "74"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Baselard"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Darksteel Baselard,Venom Potion"
        AlchemyRecipes(i, 2) = "HQ: Venom Baselard +1"
        AlchemyRecipes(i, 3) = "74"

        ' Rank 75
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Dark Anima x10"
        ' The Anima rows all yield 10, with tiers of 20, 30 and 40, which are two, three and four
        ' times the base. All eight share Mercury, Rock Salt and Sulfur, and the crystal and the
        ' Memory ingredient change with the element.
        AlchemyRecipes(i, 1) = "Anima Synthesis (Key Item),Dark,Malevolent Memory x4,Mercury,Rock Salt,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Dark Anima x20,HQ2: Dark Anima x30,HQ3: Dark Anima x40"
        AlchemyRecipes(i, 3) = "75"

        i = i + 1
        AlchemyRecipes(i, 0) = "Earth Anima x10"
        AlchemyRecipes(i, 1) = "Anima Synthesis (Key Item),Earth,Mercury,Profane Memory x4,Rock Salt,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Earth Anima x20,HQ2: Earth Anima x30,HQ3: Earth Anima x40"
        AlchemyRecipes(i, 3) = "75"

        i = i + 1
        AlchemyRecipes(i, 0) = "Fire Anima x10"
        AlchemyRecipes(i, 1) = "Anima Synthesis (Key Item),Fire,Burning Memory x4,Mercury,Rock Salt,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Fire Anima x20,HQ2: Fire Anima x30,HQ3: Fire Anima x40"
        AlchemyRecipes(i, 3) = "75"

        i = i + 1
        AlchemyRecipes(i, 0) = "Ice Anima x10"
        AlchemyRecipes(i, 1) = "Anima Synthesis (Key Item),Ice,Bitter Memory x4,Mercury,Rock Salt,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Ice Anima x20,HQ2: Ice Anima x30,HQ3: Ice Anima x40"
        AlchemyRecipes(i, 3) = "75"

        i = i + 1
        AlchemyRecipes(i, 0) = "Light Anima x10"
        AlchemyRecipes(i, 1) = "Anima Synthesis (Key Item),Light,Mercury,Radiant Memory x4,Rock Salt,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Light Anima x20,HQ2: Light Anima x30,HQ3: Light Anima x40"
        AlchemyRecipes(i, 3) = "75"

        i = i + 1
        AlchemyRecipes(i, 0) = "Lightning Anima x10"
        AlchemyRecipes(i, 1) = "Anima Synthesis (Key Item),Lightning,Mercury,Rock Salt,Startling Memory x4,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Lightning Anima x20,HQ2: Lightning Anima x30,HQ3: Lightning Anima x40"
        AlchemyRecipes(i, 3) = "75"

        i = i + 1
        AlchemyRecipes(i, 0) = "Water Anima x10"
        AlchemyRecipes(i, 1) = "Anima Synthesis (Key Item),Water,Mercury,Rock Salt,Somber Memory x4,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Water Anima x20,HQ2: Water Anima x30,HQ3: Water Anima x40"
        AlchemyRecipes(i, 3) = "75"

        i = i + 1
        AlchemyRecipes(i, 0) = "Wind Anima x10"
        AlchemyRecipes(i, 1) = "Anima Synthesis (Key Item),Wind,Fleeting Memory x4,Mercury,Rock Salt,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Wind Anima x20,HQ2: Wind Anima x30,HQ3: Wind Anima x40"
        AlchemyRecipes(i, 3) = "75"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Kukri"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Darksteel Kukri,Venom Potion"
        AlchemyRecipes(i, 2) = "HQ: Venom Kukri +1"
        AlchemyRecipes(i, 3) = "75"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cermet Kukri"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk,Ebony Lumber,Wyvern Skin"
        AlchemyRecipes(i, 2) = "HQ: Cermet Kukri +1"
        AlchemyRecipes(i, 3) = "76"

        ' Rank 76
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Halcyon Rod"
        AlchemyRecipes(i, 1) = "Fire,Carbon Fiber x4,Cermet Chunk,Glass Fiber x2"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "76"

        i = i + 1
        AlchemyRecipes(i, 0) = "Kilo Battery x99"
        AlchemyRecipes(i, 1) = "Water,Cermet Chunk,Distilled Water,Lightning Cluster,Rock Salt,Silver Ingot,Tin Ingot"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "76, Goldsmithing (18)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Bolt Heads x6"
        AlchemyRecipes(i, 1) = "Wind,Animal Glue,Bronze Ingot,Venom Potion"
        AlchemyRecipes(i, 2) = "HQ1: Venom Bolt Heads x8,HQ2: Venom Bolt Heads x10,HQ3: Venom Bolt Heads x12"
        AlchemyRecipes(i, 3) = "76, Smithing (14)"

        ' Rank 77
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Freshwater Set"
        AlchemyRecipes(i, 1) = "Water,Desalinator,Holy Water,River Foliage,Silica"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "77"

        i = i + 1
        AlchemyRecipes(i, 0) = "Paralysis Arrowheads x6"
        AlchemyRecipes(i, 1) = "Wind,Animal Glue,Copper Ingot,Imperial Cermet,Paralyze Potion"
        AlchemyRecipes(i, 2) = "HQ1: Paralysis Arrowheads x8,HQ2: Paralysis Arrowheads x10,HQ3: Paralysis Arrowheads x12"
        AlchemyRecipes(i, 3) = "77"

        i = i + 1
        AlchemyRecipes(i, 0) = "X-Potion"
        AlchemyRecipes(i, 1) = "Water,Distilled Water,Hecteyes Eye,Reishi Mushroom,Sage x2"
        AlchemyRecipes(i, 2) = "HQ1: X-Potion +1,HQ2: X-Potion +2,HQ3: X-Potion +3"
        AlchemyRecipes(i, 3) = "77"

        ' Rank 78
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Air Rider x33"
        AlchemyRecipes(i, 1) = "Earth,Bast Parchment,Firesand x2,Goblin Doll,Lauan Lumber,Twinkle Powder"
        AlchemyRecipes(i, 2) = "HQ1: Air Rider x66,HQ2: Air Rider x99"
        AlchemyRecipes(i, 3) = "78, Woodworking (45)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Jamadhars"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x2,Coeurl Leather,Iron Sheet"
        AlchemyRecipes(i, 2) = "HQ: Jamadhars +1"
        AlchemyRecipes(i, 3) = "78, Smithing (29)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Paralyze Potion"
        AlchemyRecipes(i, 1) = "Water,Mercury,Paralysis Dust"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "78"

        i = i + 1
        AlchemyRecipes(i, 0) = "Paralyze Potion x3"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Water,Mercury x3,Paralysis Dust x3,Triturator"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "78"

        ' Rank 79
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Holy Shield"
        AlchemyRecipes(i, 1) = "Light,Hard Shield,Holy Water x2,Mana Barrel"
        AlchemyRecipes(i, 2) = "HQ: Divine Shield"
        AlchemyRecipes(i, 3) = "79"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hyper Ether"
        AlchemyRecipes(i, 1) = "Water,Dried Marjoram x2,Movalpolos Water,Taurus Wing x2,Treant Bulb"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "79"


        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Katars"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Darksteel Katars,Venom Potion"
        AlchemyRecipes(i, 2) = "HQ: Venom Katars +1"
        AlchemyRecipes(i, 3) = "79"

        ' Rank 80
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Kororito"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Shinobi-Gatana,Venom Potion"
        AlchemyRecipes(i, 2) = "HQ: Kororito +1"
        AlchemyRecipes(i, 3) = "80"

        i = i + 1
        AlchemyRecipes(i, 0) = "Stun Knife"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Cermet Knife,Paralyze Potion"
        AlchemyRecipes(i, 2) = "HQ: Stun Knife +1"
        AlchemyRecipes(i, 3) = "80"

        ' Rank 81
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bloody Bolt Heads x6"
        AlchemyRecipes(i, 1) = "Wind,Beastman Blood,Bronze Ingot,Revival Tree Root"
        AlchemyRecipes(i, 2) = "HQ1: Bloody Bolt Heads x8,HQ2: Bloody Bolt Heads x10,HQ3: Bloody Bolt Heads x12"
        AlchemyRecipes(i, 3) = "81, Smithing (14)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hawker's Knife"
        AlchemyRecipes(i, 1) = "Wind,Archer's Knife,Beastman Blood,Dragon Blood,Fiend Blood"
        AlchemyRecipes(i, 2) = "HQ: Hawker's Knife +1"
        AlchemyRecipes(i, 3) = "81"

        i = i + 1
        AlchemyRecipes(i, 0) = "Holy Wand"
        AlchemyRecipes(i, 1) = "Light,Holy Water,Mythic Wand"
        AlchemyRecipes(i, 2) = "HQ: Holy Wand +1"
        AlchemyRecipes(i, 3) = "81"

        ' Rank 82
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Chocolixir"
        AlchemyRecipes(i, 1) = "Light,Distilled Water,Gold Leaf,Mistletoe,Revival Tree Root,Royal Jelly"
        AlchemyRecipes(i, 2) = "HQ: Hi-Chocolixir"
        AlchemyRecipes(i, 3) = "82"

        i = i + 1
        AlchemyRecipes(i, 0) = "Saltwater Set"
        AlchemyRecipes(i, 1) = "Water,Holy Water,Salinator,Sea Foliage,White Sand"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "82"


        i = i + 1
        AlchemyRecipes(i, 0) = "Stun Claws"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Cermet Claws,Paralyze Potion"
        AlchemyRecipes(i, 2) = "HQ: Stun Claws +1"
        AlchemyRecipes(i, 3) = "82"

        ' Rank 83
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bloody Blade"
        AlchemyRecipes(i, 1) = "Dark,Beastman Blood,Darksteel Falchion,Revival Tree Root"
        AlchemyRecipes(i, 2) = "HQ: Carnage Blade"
        AlchemyRecipes(i, 3) = "83"

        i = i + 1
        AlchemyRecipes(i, 0) = "Holy Lance"
        AlchemyRecipes(i, 1) = "Light,Holy Water x2,Mythril Lance"
        AlchemyRecipes(i, 2) = "HQ: Holy Lance +1"
        AlchemyRecipes(i, 3) = "83"


        i = i + 1
        AlchemyRecipes(i, 0) = "Polyflan x2"
        AlchemyRecipes(i, 1) = "Lightning,Chimera Blood,Flan Meat"
        AlchemyRecipes(i, 2) = "HQ: Polyflan x4"
        AlchemyRecipes(i, 3) = "83"

        ' Rank 84
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Dragon Blood x4"
        AlchemyRecipes(i, 1) = "Lightning,Dragon Heart"
        AlchemyRecipes(i, 2) = "HQ1: Dragon Blood x6,HQ2: Dragon Blood x9,HQ3: Dragon Blood x12"
        AlchemyRecipes(i, 3) = "84"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hakutaku Eye Cluster"
        AlchemyRecipes(i, 1) = "Light,Fiend Blood,Burning Hakutaku Eye,Damp Hakutaku Eye,Earthen Hakutaku Eye,Golden Hakutaku Eye,Wooden Hakutaku Eye"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "84"

        i = i + 1
        AlchemyRecipes(i, 0) = "Ouka Ranman x33"
        AlchemyRecipes(i, 1) = "Earth,Amaryllis,Bast Parchment x2,Firesand"
        AlchemyRecipes(i, 2) = "HQ1: Ouka Ranman x66,HQ2: Ouka Ranman x99"
        AlchemyRecipes(i, 3) = "84, Woodworking (23)"


        i = i + 1
        AlchemyRecipes(i, 0) = "Sacred Wand"
        AlchemyRecipes(i, 1) = "Light,Hallowed Water,Holy Wand"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "84"

        ' Rank 85
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bloody Rapier"
        AlchemyRecipes(i, 1) = "Dark,Beastman Blood,Revival Tree Root,Schlaeger"
        AlchemyRecipes(i, 2) = "HQ: Carnage Rapier"
        AlchemyRecipes(i, 3) = "85"

        i = i + 1
        AlchemyRecipes(i, 0) = "Composite Fishing Rod"
        AlchemyRecipes(i, 1) = "Light,Broken Composite Rod"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "85"

        i = i + 1
        AlchemyRecipes(i, 0) = "Gold Bullet x33"
        AlchemyRecipes(i, 1) = "Fire,Firesand,Gold Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Gold Bullet x66,HQ2: Gold Bullet x99"
        AlchemyRecipes(i, 3) = "85, Goldsmithing (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Photoanima"
        ' This row takes one of each of the eight Anima that the level-75 rows make. It is one of
        ' the longest entries in column 1, with a key item, a crystal and eight ingredients.
        AlchemyRecipes(i, 1) = "Anima Synthesis (Key Item),Fire,Dark Anima,Earth Anima,Fire Anima,Ice Anima,Light Anima,Lightning Anima,Water Anima,Wind Anima"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "85"

        i = i + 1
        AlchemyRecipes(i, 0) = "Alchemist's Water x9"
        AlchemyRecipes(i, 1) = "Dark,Beastman Blood,Dryad Root,Mercury,Philosopher's Stone"
        AlchemyRecipes(i, 2) = "HQ: Alchemist's Water x12"
        AlchemyRecipes(i, 3) = "86"

        ' Rank 86
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Mega Battery x99"
        AlchemyRecipes(i, 1) = "Water,Cermet Chunk,Distilled Water,Iron Ingot,Lightning Cluster,Rock Salt,Silver Ingot"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "86, Smithing (31), Goldsmithing (16)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sacred Lance"
        AlchemyRecipes(i, 1) = "Light,Hallowed Water,Holy Lance"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "86"


        i = i + 1
        AlchemyRecipes(i, 0) = "Stun Kukri"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Cermet Kukri,Paralyze Potion"
        AlchemyRecipes(i, 2) = "HQ: Stun Kukri +1"
        AlchemyRecipes(i, 3) = "86"

        ' Rank 87
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Garden Bangles"
        AlchemyRecipes(i, 1) = "Dark,Dryad Root,Fiend Blood,Four-Leaf Korringan Bud,Great Boyahda Moss,Mercury"
        AlchemyRecipes(i, 2) = "HQ: Feronia's Bangles"
        AlchemyRecipes(i, 3) = "87, Woodworking (57)"


        i = i + 1
        AlchemyRecipes(i, 0) = "Holy Leather"
        AlchemyRecipes(i, 1) = "Light,Holy Water,Ram Leather"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "87"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Kris"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Darksteel Kris,Venom Potion"
        AlchemyRecipes(i, 2) = "HQ: Venom Kris +1"
        AlchemyRecipes(i, 3) = "87"

        ' Rank 88
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bloody Sword"
        AlchemyRecipes(i, 1) = "Dark,Bastard Sword,Beastman Blood,Revival Tree Root"
        AlchemyRecipes(i, 2) = "HQ: Carnage Sword"
        AlchemyRecipes(i, 3) = "88"

        i = i + 1
        AlchemyRecipes(i, 0) = "Elixir Vitae"
        AlchemyRecipes(i, 1) = "Light,Chimera Blood,Distilled Water,Imp Wing,Mistletoe,Revival Tree Root"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "88"

        i = i + 1
        AlchemyRecipes(i, 0) = "Gold Nugget x9"
        AlchemyRecipes(i, 1) = "Fire,Gold Leaf,Panacea"
        AlchemyRecipes(i, 2) = "HQ: Gold Nugget x12"
        AlchemyRecipes(i, 3) = "88"

        i = i + 1
        AlchemyRecipes(i, 0) = "Viper Dust"
        AlchemyRecipes(i, 1) = "Lightning,Khimaira Tail"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "88"

        ' Rank 89
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Composite Fishing Rod"
        AlchemyRecipes(i, 1) = "Fire,Carbon Fiber x3,Cermet Chunk x2,Glass Fiber x2"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "89"

        i = i + 1
        AlchemyRecipes(i, 0) = "Stun Jamadhar"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Jamadhars,Paralyze Potion"
        AlchemyRecipes(i, 2) = "HQ: Stun Jamadhars +1"
        AlchemyRecipes(i, 3) = "89"


        i = i + 1
        AlchemyRecipes(i, 0) = "Super Ether"
        AlchemyRecipes(i, 1) = "Water,Ahriman Wing,Distilled Water,Dried Marjoram x3,Treant Bulb"
        AlchemyRecipes(i, 2) = "HQ1: Super Ether +1,HQ2: Super Ether +2,HQ3: Super Ether +3"
        AlchemyRecipes(i, 3) = "89"

        ' Rank 90
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Bloody Lance"
        AlchemyRecipes(i, 1) = "Dark,Beastman Blood x2,Darksteel Lance,Revival Tree Root"
        AlchemyRecipes(i, 2) = "HQ: Carnage Lance"
        AlchemyRecipes(i, 3) = "90"

        i = i + 1
        AlchemyRecipes(i, 0) = "Elixir"
        AlchemyRecipes(i, 1) = "Light,Distilled Water,Dragon Blood,Mistletoe,Revival Tree Root,Royal Jelly"
        AlchemyRecipes(i, 2) = "HQ: Hi-Elixir"
        AlchemyRecipes(i, 3) = "90"

        i = i + 1
        AlchemyRecipes(i, 0) = "Espadon"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x3,Coeurl Leather"
        AlchemyRecipes(i, 2) = "HQ: Espadon +1"
        AlchemyRecipes(i, 3) = "90"

        ' Rank 91
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Ether Cotton"
        AlchemyRecipes(i, 1) = "Water,Ahriman Wing,Cotton Cloth,Distilled Water,Dried Marjoram x3,Treant Bulb"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "91"

        i = i + 1
        AlchemyRecipes(i, 0) = "Ether Holly"
        AlchemyRecipes(i, 1) = "Water,Ahriman Wing,Distilled Water,Dried Marjoram x3,Holly Lumber,Treant Bulb"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "91"

        i = i + 1
        AlchemyRecipes(i, 0) = "Ether Leather"
        AlchemyRecipes(i, 1) = "Water,Ahriman Wing,Distilled Water,Dried Marjoram x3,Ram Leather,Treant Bulb"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "91"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mamushito"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Paralyze Potion,Shinobi-Gatana"
        AlchemyRecipes(i, 2) = "HQ: Mamushito +1"
        AlchemyRecipes(i, 3) = "91"

        i = i + 1
        AlchemyRecipes(i, 0) = "Urushi x2"
        AlchemyRecipes(i, 1) = "Fire,Honey,Iron Ore,Lacquer Tree Sap x4"
        AlchemyRecipes(i, 2) = "HQ1: Urushi x4,HQ2: Urushi x6,HQ3: Urushi x8"
        AlchemyRecipes(i, 3) = "91, Woodworking (59), Smithing (21)"

        ' Rank 92
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Agility Potion"
        AlchemyRecipes(i, 1) = "Water,Distilled Water,Dried Mugwort,Hecteyes Eye,Honey,Phalaenopsis"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "92"

        i = i + 1
        AlchemyRecipes(i, 0) = "Charisma Potion"
        AlchemyRecipes(i, 1) = "Water,Cattleya,Distilled Water,Dried Mugwort,Honey,Two-Leaf Mandragora Bud"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "92"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cursed Cuisses"
        AlchemyRecipes(i, 1) = "Dark,Dragon Blood,Dragon Cuisses,Revival Tree Root"
        AlchemyRecipes(i, 2) = "HQ: Cursed Cuisses -1"
        AlchemyRecipes(i, 3) = "92"

        i = i + 1
        AlchemyRecipes(i, 0) = "Dexterity Potion"
        AlchemyRecipes(i, 1) = "Water,Distilled Water,Dried Mugwort,Honey,Malboro Vine,Sweet William"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "92"

        i = i + 1
        AlchemyRecipes(i, 0) = "Intelligence Potion"
        AlchemyRecipes(i, 1) = "Water,Coeurl Whisker,Distilled Water,Dried Mugwort,Honey,Olive Flower"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "92"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mind Potion"
        AlchemyRecipes(i, 1) = "Water,Bat Wing,Casablanca,Distilled Water,Dried Mugwort,Honey"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "92"


        i = i + 1
        AlchemyRecipes(i, 0) = "Platinum Bullet x33"
        AlchemyRecipes(i, 1) = "Fire,Firesand,Platinum Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Platinum Bullet x66,HQ2: Platinum Bullet x99"
        AlchemyRecipes(i, 3) = "92, Goldsmithing (?)"


        i = i + 1
        AlchemyRecipes(i, 0) = "Strength Potion"
        AlchemyRecipes(i, 1) = "Water,Boyahda Moss,Distilled Water,Dried Mugwort,Honey,Red Rose"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "92"

        i = i + 1
        AlchemyRecipes(i, 0) = "Vitality Potion"
        AlchemyRecipes(i, 1) = "Water,Chamomile,Distilled Water,Dried Mugwort,Honey,Lizard Tail"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "92"

        ' Rank 93
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Antacid"
        AlchemyRecipes(i, 1) = "Earth,Chamomile,Distilled Water,Dried Marjoram,Dried Mugwort,Maple Sugar"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "93, Cooking (43)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cursed Finger Gauntlets"
        AlchemyRecipes(i, 1) = "Dark,Dragon Blood,Dragon Finger Gauntlets,Revival Tree Root"
        AlchemyRecipes(i, 2) = "HQ: Cursed Finger Gauntlets -1"
        AlchemyRecipes(i, 3) = "93"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hermes Quencher"
        AlchemyRecipes(i, 1) = "Water,Dried Mugwort,Flytrap Leaf,Honey,Jacknife,Movalpolos Water"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "93"

        i = i + 1
        AlchemyRecipes(i, 0) = "Icarus Wing"
        AlchemyRecipes(i, 1) = "Wind,Beeswax x2,Giant Bird Feather x6"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "93"

        i = i + 1
        AlchemyRecipes(i, 0) = "Ice Lance"
        AlchemyRecipes(i, 1) = "Ice,Cermet Lance,Distilled Water,Rock Salt"
        AlchemyRecipes(i, 2) = "HQ: Ice Lance +1"
        AlchemyRecipes(i, 3) = "93"

        ' Rank 94
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Cannon Shell x6"
        AlchemyRecipes(i, 1) = "Fire,Bomb Arm,Brass Ingot,Firesand x2,Iron Ingot"
        AlchemyRecipes(i, 2) = "HQ1: Cannon Shell x8,HQ2: Cannon Shell x10,HQ3: Cannon Shell x12"
        AlchemyRecipes(i, 3) = "94, Smithing (34), Goldsmithing (18)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cursed Greaves"
        AlchemyRecipes(i, 1) = "Dark,Dragon Blood,Dragon Greaves,Revival Tree Root"
        AlchemyRecipes(i, 2) = "HQ: Cursed Greaves -1"
        AlchemyRecipes(i, 3) = "94"

        i = i + 1
        AlchemyRecipes(i, 0) = "Marksman's Oil"
        AlchemyRecipes(i, 1) = "Water,Goblin Grease,Slime Juice"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "95"

        i = i + 1
        AlchemyRecipes(i, 0) = "Max-Potion"
        AlchemyRecipes(i, 1) = "Water,Distilled Water,Dragon Blood,Reishi Mushroom,Sage x4"
        AlchemyRecipes(i, 2) = "HQ1: Max-Potion +1,HQ2: Max-Potion +2,HQ3: Max-Potion +3"
        AlchemyRecipes(i, 3) = "95"


        ' Rank 96
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Cursed Mask"
        AlchemyRecipes(i, 1) = "Dark,Dragon Blood,Dragon Mask,Revival Tree Root"
        AlchemyRecipes(i, 2) = "HQ: Cursed Mask -1"
        AlchemyRecipes(i, 3) = "96"

        i = i + 1
        AlchemyRecipes(i, 0) = "Platinum Nugget x9"
        AlchemyRecipes(i, 1) = "Fire,Panacea,Platinum Leaf"
        AlchemyRecipes(i, 2) = "HQ: Platinum Nugget x12"
        AlchemyRecipes(i, 3) = "96"

        ' Rank 97
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Ice Shield"
        AlchemyRecipes(i, 1) = "Ice,Diamond Shield,Distilled Water,Rock Salt"
        AlchemyRecipes(i, 2) = "HQ: Ice Shield +1"
        AlchemyRecipes(i, 3) = "97"

        i = i + 1
        AlchemyRecipes(i, 0) = "Papillion x33"
        AlchemyRecipes(i, 1) = "Light,Artificial Lens,Insect Wing x2,Prism Powder,Rainbow Thread"
        AlchemyRecipes(i, 2) = "HQ1: Papillion x66,HQ2: Papillion x99"
        AlchemyRecipes(i, 3) = "97"

        ' Rank 98
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Demon Slayer"
        AlchemyRecipes(i, 1) = "Dark,Adaman Kilij,Ameretat Vine,Dragon Blood"
        AlchemyRecipes(i, 2) = "HQ: Devil Slayer"
        AlchemyRecipes(i, 3) = "98"

        i = i + 1
        AlchemyRecipes(i, 0) = "Dragon Slayer"
        AlchemyRecipes(i, 1) = "Dark,Adaman Kilij,Ameretat Vine,Demon Blood"
        AlchemyRecipes(i, 2) = "HQ: Wyrm Slayer"
        AlchemyRecipes(i, 3) = "98"

        i = i + 1
        AlchemyRecipes(i, 0) = "Panacea"
        AlchemyRecipes(i, 1) = "Light,Mercury,Philosopher's Stone,Rock Salt,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: Panacea x2,HQ2: Panacea x3,HQ3: Panacea x4"
        AlchemyRecipes(i, 3) = "98"

        ' Rank 99
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Cantarella"
        AlchemyRecipes(i, 1) = "Dark,Distilled Water,Fresh Orc Liver,Mercury,Paralysis Dust,Venom Dust"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "99"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cursed Mail"
        AlchemyRecipes(i, 1) = "Dark,Dragon Blood x2,Dragon Mail,Revival Tree Root"
        AlchemyRecipes(i, 2) = "HQ: Cursed Mail -1"
        AlchemyRecipes(i, 3) = "99"

        ' Rank 100
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Pro-Ether"
        AlchemyRecipes(i, 1) = "Water,Ahriman Wing x2,Distilled Water,Dried Marjoram x3,Treant Bulb,Wyvern Wing"
        AlchemyRecipes(i, 2) = "HQ1: Pro-Ether +1,HQ2: Pro-Ether +2,HQ3: Pro-Ether +3"
        AlchemyRecipes(i, 3) = "100"

        i = i + 1
        AlchemyRecipes(i, 0) = "Sun Water"
        AlchemyRecipes(i, 1) = "Light,Beastman Blood,Cactuar Root,Mercury,Philosopher's Stone"
        AlchemyRecipes(i, 2) = "HQ1: Sun Water x2,HQ2: Sun Water x3,HQ3: Sun Water x4"
        AlchemyRecipes(i, 3) = "100"

        ' Rank 101
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Gold Algol"
        AlchemyRecipes(i, 1) = "Fire,Divine Lumber,Gold Ingot x2,Scintillant Ingot,Super Cermet x4"
        AlchemyRecipes(i, 2) = "HQ: Gold Algol +1"
        ' Levels above 100 occur. A level field must not be limited to a 1 to 100 range.
        AlchemyRecipes(i, 3) = "101, Goldsmithing (?)"

        ' Rank 100?
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Accelerator x12"
        AlchemyRecipes(i, 1) = "Clockmaking (Key Item),Fire,Coeurl Whisker,Goblin Grease,Imperial Cermet,Mythril Gear Machine,Wind Fan"
        AlchemyRecipes(i, 2) = "None"
        ' The main level itself can be "?", so the first token of column 3 is not always a number.
        ' Any conversion to an integer has to handle a failure here, not assume it succeeds.
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (58)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Accelerator II x12"
        AlchemyRecipes(i, 1) = "Clockmaking (Key Item),Fire,Coeurl Whisker,Goblin Grease,Golden Gear,Imperial Cermet,Kilo Fan"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (68)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Adder Jambiya"
        AlchemyRecipes(i, 1) = "Water,Animal Glue,Khimaira Jambiya,Viper Potion"
        AlchemyRecipes(i, 2) = "HQ: Adder Jambiya +1"
        AlchemyRecipes(i, 3) = "?"

        i = i + 1
        AlchemyRecipes(i, 0) = "Aketon"
        AlchemyRecipes(i, 1) = "Earth,Beetle Blood,Gold Thread x2,Platinum Ingot,Saruta Cotton x2,Silk Cloth,Velvet Cloth"
        AlchemyRecipes(i, 2) = "HQ: Aketon +1"
        AlchemyRecipes(i, 3) = "? (Sub), Clothcraft (65), Goldsmithing (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Armor Plate x12"
        AlchemyRecipes(i, 1) = "Fire,Darksteel Sheet,Imperial Cermet,Iron Sheet,Steel Sheet"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Smithing (58)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Armor Plate II x12"
        AlchemyRecipes(i, 1) = "Fire,Darksteel Sheet x2,Imperial Cermet,Iron Sheet,Steel Sheet"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Smithing (68)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Auto-Repair Kit x12"
        AlchemyRecipes(i, 1) = "Clockmaking (Key Item),Fire,Glass Fiber,Glass Sheet,Hi-Potion Tank,Hydro Pump,Mythril Sheet"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (51)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Auto-Repair Kit II x12"
        AlchemyRecipes(i, 1) = "Clockmaking (Key Item),Fire,Glass Fiber,Glass Sheet,Gold Sheet,Hi-Potion Tank,Kilo Pump"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (61)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Bay Aquarium"
        AlchemyRecipes(i, 1) = "Light,Bibikibo x3,Coral Fragment,Glass Sheet,Oak Lumber,Saltwater Set,Sieglinde Putty"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Woodworking (89)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Flame Holder x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Beeswax,Cluster Arm,Cotton Thread,Slime Oil,Super Cermet,Wyvern Skin"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "64, Leathercraft (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Hi-Ether"
        AlchemyRecipes(i, 1) = "Water,Distilled Water,Dried Marjoram x2,Dryad Root,Soulflayer Tentacle"
        AlchemyRecipes(i, 2) = "HQ1: Hi-Ether +1,HQ2: Hi-Ether +2,HQ3: Hi-Ether +3"
        AlchemyRecipes(i, 3) = "?"

        i = i + 1
        AlchemyRecipes(i, 0) = "High Ebonite x2"
        AlchemyRecipes(i, 1) = "Lightning,Flan Meat x3,Sulfur"
        AlchemyRecipes(i, 2) = "HQ1: High Ebonite x4,HQ2: High Ebonite x6,HQ3: High Ebonite x8"
        ' The main level can be a range written as "73-74", which is a single token that a plain
        ' integer parse would reject. A reader must split on the dash or keep the value as text.
        AlchemyRecipes(i, 3) = "73-74"

        i = i + 1
        AlchemyRecipes(i, 0) = "Ice Maker x12"
        AlchemyRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Flan Meat,Karakul Wool,Mega Battery,Mythril Sheet,Snoll Arm,Super Cermet"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "64, Clothcraft (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Igqira Weskit"
        AlchemyRecipes(i, 1) = "Earth,Avatar Blood,Bugard Tusk,Coeurl Leather,Dhalmel Leather,Dragon Talon,High-Quality Bugard Skin,Lapis Lazuli,Manticore Hair"
        AlchemyRecipes(i, 2) = "HQ: Genie Weskit"
        AlchemyRecipes(i, 3) = "? (Sub), Bonecraft (99), Leathercraft (?)"


        i = i + 1
        AlchemyRecipes(i, 0) = "Scope x12"
        AlchemyRecipes(i, 1) = "Clockmaking (Key Item),Earth,Artificial Lens x2,Brass Sheet,Glass Fiber,Mythril Gear Machine"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (47)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Gold Cuirass"
        AlchemyRecipes(i, 1) = "Fire,Cermet Chunk x4,Gold Ingot,Mercury,Ram Leather x2"
        AlchemyRecipes(i, 2) = "HQ: Gilt Cuirass"
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (78)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mana Jammer x12"
        AlchemyRecipes(i, 1) = "Clockmaking (Key Item),Fire,Artificial Lens,Blessed Mythril Sheet,Hydro Pump,Sieglinde Putty,Water Tank"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (59)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mana Jammer II x12"
        AlchemyRecipes(i, 1) = "Clockmaking (Key Item),Fire,Artificial Lens,Blessed Mythril Sheet,Kilo Pump,Sieglinde Putty,Water Tank"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (69)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mana Tank x12"
        AlchemyRecipes(i, 1) = "Clockmaking (Key Item),Fire,Glass Sheet,Hi-Ether Tank,Hydro Pump,Mercury,Sieglinde Putty"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (56)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Mana Tank II x12"
        AlchemyRecipes(i, 1) = "Clockmaking (Key Item),Fire,Glass Sheet,Hi-Ether Tank,Kilo Pump,Mercury,Sieglinde Putty"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (66)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Reef Aquarium"
        AlchemyRecipes(i, 1) = "Light,Coral Butterfly x3,Coral Fragment,Glass Sheet,Oak Lumber,Saltwater Set,Sieglinde Putty"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Woodworking (?)"

        i = i + 1
        AlchemyRecipes(i, 0) = "River Aquarium"
        AlchemyRecipes(i, 1) = "Light,Freshwater Set,Glass Sheet,Kayabaligi x3,Oak Lumber,Petrified Log,Sieglinde Putty"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Woodworking (79)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Saltwater Aquarium"
        AlchemyRecipes(i, 1) = "Light,Coral Fragment,Glass Sheet,Moorish Idol x3,Oak Lumber,Saltwater Set,Sieglinde Putty"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Woodworking (88)"

        i = i + 1
        AlchemyRecipes(i, 0) = "Shock Absorber x12"
        AlchemyRecipes(i, 1) = "Clockmaking (Key Item),Fire,Bomb Ash,Carbon Fiber,Darksteel Sheet,Imperial Cermet,Iron Sheet"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (52), Smithing (?)"


        ' No Rank
        '------------------------------------------------------------------------------------
        i = i + 1
        AlchemyRecipes(i, 0) = "Silencing Potion x2"
        AlchemyRecipes(i, 1) = "Lightning,Denizanasi,Mercury"
        AlchemyRecipes(i, 2) = "HQ1: Silencing Potion x4,HQ2: Silencing Potion x6,HQ3: Silencing Potion x8"
        AlchemyRecipes(i, 3) = "?"


        i = i + 1
        AlchemyRecipes(i, 0) = "Viper Potion"
        AlchemyRecipes(i, 1) = "Water,Mercury,Viper Dust"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "?"

        i = i + 1
        AlchemyRecipes(i, 0) = "Viper Potion x3"
        AlchemyRecipes(i, 1) = "Trituration (Key Item),Water,Mercury x3,Triturator,Viper Dust x3"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "?"

        i = i + 1
        AlchemyRecipes(i, 0) = "Volt Gun x12"
        AlchemyRecipes(i, 1) = "Clockmaking (Key Item),Fire,Battery,Ebonite,Gold Sheet,Hiraishin,Mythril Gear Machine"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "? (Sub), Goldsmithing (54)"

        '------------------------------------------------------------------------------------
        ' / Alchemy Recipe Compilation
        ' Desynthesis Recipes
        '------------------------------------------------------------------------------------

        i = i + 1
        ' From here on, the rows are desynthesis entries, and each product ends in "
        ' (Desynthesis)". That suffix keeps these rows apart from synthesis rows with the same
        ' product. It also means the " xN" count now sits before the suffix, not at the end of the
        ' string. In these rows, column 1 gives the crystal and then the item being broken down,
        ' column 0 gives one recovered item, and column 2 lists the other tiers.
        AlchemyRecipes(i, 0) = "Distilled Water x3 (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Tahrongi Cactus"
        AlchemyRecipes(i, 2) = "HQ1: Distilled Water x6,HQ2: Distilled Water x9,HQ3: Distilled Water x12"
        AlchemyRecipes(i, 3) = "2"

        i = i + 1
        ' This breaks down the Bee Spatha made at level 14, and the same level 14 is used here.
        ' The tiers name different items: the base gives Bronze Ingot x2, HQ1 gives Bronze Ingot
        ' x3, and HQ2 gives Beeswax x2. No HQ3 tier is listed.
        AlchemyRecipes(i, 0) = "Bronze Ingot x2 (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Bee Spatha"
        AlchemyRecipes(i, 2) = "HQ1: Bronze Ingot x3,HQ2: Beeswax x2"
        AlchemyRecipes(i, 3) = "14"

        i = i + 1
        AlchemyRecipes(i, 0) = "Poison Dust x2 (Desynthesis)"
        ' Desynthesis rows are not limited to one crystal. This row uses Fire, while most of the
        ' others use Lightning.
        AlchemyRecipes(i, 1) = "Fire,Gigas Socks"
        AlchemyRecipes(i, 2) = "HQ1: Poison Dust x4,HQ2: Poison Dust x6,HQ3: Poison Dust x8"
        AlchemyRecipes(i, 3) = "15"

        i = i + 1
        AlchemyRecipes(i, 0) = "Glass Fiber x2 (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Goblin Mask"
        AlchemyRecipes(i, 2) = "HQ1: Glass Fiber x4,HQ2: Glass Fiber x6,HQ3: Glass Fiber x8"
        AlchemyRecipes(i, 3) = "21"

        i = i + 1
        AlchemyRecipes(i, 0) = "Glass Fiber x3 (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Tonberry Lantern"
        AlchemyRecipes(i, 2) = "HQ1: Glass Fiber x6,HQ2: Glass Fiber x9,HQ3: Glass Fiber x12"
        AlchemyRecipes(i, 3) = "23"


        i = i + 1
        AlchemyRecipes(i, 0) = "Glass Fiber x4 (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Moblin Mask"
        AlchemyRecipes(i, 2) = "HQ: Glass Fiber x6"
        AlchemyRecipes(i, 3) = "29"

        i = i + 1
        AlchemyRecipes(i, 0) = "Copper Ingot (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Minnow"
        ' A desynthesis row can have no high-quality result, and "None" is written in column 2 in
        ' the same way as in synthesis rows.
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "31"

        i = i + 1
        AlchemyRecipes(i, 0) = "Ash Lumber (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Blind Knife"
        ' Each tier here recovers a different item (Animal Glue, then Bronze Ingot), and both
        ' differ from the base Ash Lumber. This is another case where column 2 is not more of
        ' column 0.
        AlchemyRecipes(i, 2) = "HQ1: Animal Glue,HQ2: Bronze Ingot"
        AlchemyRecipes(i, 3) = "34"

        i = i + 1
        AlchemyRecipes(i, 0) = "Holy Water (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Holy Mace"
        ' The tiers mix item types and counts: one Oak Lumber, then Mythril Nugget x10, then
        ' Mythril Ingot x3. A tier count can be larger or smaller than the one before it.
        AlchemyRecipes(i, 2) = "HQ1: Oak Lumber,HQ2: Mythril Nugget x10,HQ3: Mythril Ingot x3"
        AlchemyRecipes(i, 3) = "51"

        i = i + 1
        AlchemyRecipes(i, 0) = "Carbon Fiber (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Carbon Fishing Rod"
        AlchemyRecipes(i, 2) = "HQ: Carbon Fiber x2"
        AlchemyRecipes(i, 3) = "53"

        i = i + 1
        AlchemyRecipes(i, 0) = "Venom Dust (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Monke-Onke"
        AlchemyRecipes(i, 2) = "HQ: Venom Dust x4"
        AlchemyRecipes(i, 3) = "62"

        i = i + 1
        AlchemyRecipes(i, 0) = "Glass Fiber x4 (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Bugbear Mask"
        AlchemyRecipes(i, 2) = "HQ: Glass Fiber x8"
        AlchemyRecipes(i, 3) = "62"

        i = i + 1
        AlchemyRecipes(i, 0) = "Beetle Jaw (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Cermet Claws"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "63"

        i = i + 1
        AlchemyRecipes(i, 0) = "Paralysis Dust x2 (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Three-Eyed Fish"
        AlchemyRecipes(i, 2) = "None"
        AlchemyRecipes(i, 3) = "72"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cermet Chunk (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Composite Fishing Rod"
        ' The base gives one Cermet Chunk. HQ1 doubles it, and HQ2 switches to Glass Fiber with no
        ' count, which means a single item.
        AlchemyRecipes(i, 2) = "HQ1: Cermet Chunk x2,HQ2: Glass Fiber"
        AlchemyRecipes(i, 3) = "89"

        i = i + 1
        AlchemyRecipes(i, 0) = "Cermet Chunk x2 (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Espadon"
        AlchemyRecipes(i, 2) = "HQ1: Cermet Chunk x3,HQ2: Coeurl Leather"
        AlchemyRecipes(i, 3) = "90"

        i = i + 1
        AlchemyRecipes(i, 0) = "Paralyze Potion (Desynthesis)"
        AlchemyRecipes(i, 1) = "Lightning,Mamushito"
        ' Desynthesizing Mamushito recovers Paralyze Potion, which is one of its ingredients at
        ' level 91. The high-quality tiers recover Iron Nugget x6 and Tama-Hagane.
        AlchemyRecipes(i, 2) = "HQ1: Iron Nugget x6,HQ2: Tama-Hagane"
        AlchemyRecipes(i, 3) = "91"
    End Sub

End Module
