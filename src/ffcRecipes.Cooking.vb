' Fills the two-dimensional CookingRecipes array with one row per recipe variant, writing four
' string cells per row. Cell 0 holds the product with an optional count suffix, cell 1 a
' comma-separated list of the element and ingredients (sometimes led by a key-item requirement),
' cell 2 the HQ outcomes or the literal word "None", and cell 3 a level description.
' CreateCookingIndex keeps a running row cursor that starts at zero and is bumped before each
' later block, so row numbers follow the order of the blocks. The array must already exist with
' enough rows and column indexes 0 through 3 before the call. The routine only writes and never
' reads, so any consumer has to parse these strings itself.
Partial Module ffcRecipes

    ''' <summary>
    ''' Because it is Private, only code inside the ffcRecipes module, across any of its partial
    ''' files, can call it. It takes no arguments and returns nothing; its whole result is the text
    ''' left in CookingRecipes. Calling it again writes the same strings to the same cells. Rows
    ''' past the last one written here are not touched, so cells of a newly allocated String array
    ''' beyond that point stay Nothing, and a reader that walks the full array must stop at the last
    ''' filled row or skip Nothing cells.
    ''' </summary>
    Private Sub CreateCookingIndex()
        ' Row cursor. It starts at zero so the first recipe lands in row 0 without an increment.
        ' Every later block adds one before writing, so within a block i equals the row being
        ' filled. When the method ends, i is the index of the last row, which makes the number of
        ' filled rows i + 1, but the variable is local and that figure is discarded on return. An
        ' assignment with i past the array's upper bound throws IndexOutOfRangeException, so the
        ' array needs at least as many rows as there are blocks.
        Dim i As Integer = 0

        'Love Chocolate
        CookingRecipes(i, 0) = "Love Chocolate"
        ' Column 1 is a single string joined with commas and no spaces. Its first field is the
        ' element, here Earth, and the remaining fields are ingredients. Splitting this value on
        ' "," gives four fields: "Earth", "Heart Chocolate", "Parchment" and "Scarlet Ribbon".
        ' Heart Chocolate is itself the HQ result of the Bubble Chocolate x12 row further down, so
        ' an ingredient can name text found in another row's column 0 or column 2.
        CookingRecipes(i, 1) = "Earth,Heart Chocolate,Parchment,Scarlet Ribbon"
        ' Column 2 uses the prefix "HQ: " when a row has a single alternative result. The text
        ' after the colon and space is a product string in the same format as column 0, so it may
        ' carry its own " xN" suffix. Here the alternative is a different item from column 0,
        ' which shows the two names need not share any words.
        CookingRecipes(i, 2) = "HQ: Truelove Chocolate"
        ' Column 3 is text led by a level number. Extra crafts follow after ", ", each with its
        ' own level in parentheses. Splitting "1, Alchemy (1), Leathercraft (1)" on ", " gives
        ' "1", "Alchemy (1)" and "Leathercraft (1)". Code that needs only the main level can read
        ' up to the first comma or space, which yields 1 here.
        CookingRecipes(i, 3) = "1, Alchemy (1), Leathercraft (1)"
        'Dried Berry
        i = i + 1
        ' Each block after the first opens with i = i + 1 and then writes exactly four cells. A
        ' block copied without that increment overwrites the previous recipe. A block with a
        ' doubled increment leaves a row of unwritten cells between two recipes. Row indexes are
        ' purely positional, so inserting a block in the middle moves every later recipe down by
        ' one row.
        CookingRecipes(i, 0) = "Dried Berry"
        ' An ingredient count follows the same " xN" rule as the product column. For "Rolanberry
        ' x3", splitting at the last " x" gives the name "Rolanberry" and the count text "3". The
        ' element field "Ice", and any ingredient without a suffix, has no count text to parse.
        CookingRecipes(i, 1) = "Ice,Rolanberry x3"
        CookingRecipes(i, 2) = "HQ: Rolsin"
        ' A plain level with nothing after it. Rows whose level text starts with a number are
        ' added in nondecreasing order of that number, from 1 at the top to 100 near the end. Rows
        ' whose level begins with "?" come after the level-100 block. A reader that stops scanning
        ' at the first number above its target level must still look at those trailing rows.
        CookingRecipes(i, 3) = "2"
        'Foulweather Frog - Caedarva
        i = i + 1
        ' This product name appears again in the next block with a different second ingredient and
        ' the same level. Rows are not unique by column 0, so a lookup by name can return several
        ' rows, and only column 1 tells the variants apart. Many products in this table have such
        ' alternate rows, for example Roast Mushroom with three different mushrooms and Roast Carp
        ' with two different fish.
        CookingRecipes(i, 0) = "Foulweather Frog"
        CookingRecipes(i, 1) = "Water,Caedarva Frog"
        ' "None" is stored as a literal word, not as an empty string or Nothing, to mark a row
        ' without an alternative result. A check for HQ outcomes must compare against "None" or
        ' test for the "HQ" prefix. Testing only for an empty cell would treat this row as having
        ' a result named "None".
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "2"
        'Foulweather Frog - Elshimo
        i = i + 1
        CookingRecipes(i, 0) = "Foulweather Frog"
        CookingRecipes(i, 1) = "Water,Elshimo Frog"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "2"
        'Roasted Corn
        i = i + 1
        CookingRecipes(i, 0) = "Roasted Corn"
        ' Fire is the element here, with a single ingredient. Splitting "Fire,Millioncorn" gives
        ' two fields, the smallest split found in this table: one element plus one ingredient.
        ' Code that takes field 1 onward as the ingredient list gets a one-item list for rows like
        ' this.
        CookingRecipes(i, 1) = "Fire,Millioncorn"
        CookingRecipes(i, 2) = "HQ: Grilled Corn"
        CookingRecipes(i, 3) = "2"
        'Worm Paste
        i = i + 1
        ' The product count shares the cell with the name, so "Worm Paste x2" means the name "Worm
        ' Paste" with count text "2". Column 1 in this row also carries a count on one ingredient,
        ' "Cupid Worm x2", while its other four fields are bare names.
        CookingRecipes(i, 0) = "Worm Paste x2"
        CookingRecipes(i, 1) = "Water,Cupid Worm x2,Distilled Water,La Theine Millet,Lizard Egg"
        ' Tiered outcomes use "HQ1: ", "HQ2: " and "HQ3: " joined by commas with no spaces.
        ' Splitting on "," gives "HQ1: Worm Paste x4" and so on. Splitting each piece on ": " then
        ' separates the tier label from a product string, and stripping the suffix yields "Worm
        ' Paste" with counts 4, 6 and 8 for the three tiers.
        CookingRecipes(i, 2) = "HQ1: Worm Paste x4,HQ2: Worm Paste x6,HQ3: Worm Paste x8"
        CookingRecipes(i, 3) = "2"
        'Carrot Broth
        i = i + 1
        CookingRecipes(i, 0) = "Carrot Broth x4"
        CookingRecipes(i, 1) = "Water,San d'Orian Carrot x4"
        ' Tier products can differ from column 0 in both name and amount. The base row makes
        ' "Carrot Broth x4", while the tiers make "Famous Carrot Broth" in amounts 2, 4 and 8.
        ' Code must not assume a tier's count exceeds the base count, or that a tier name contains
        ' the base name.
        CookingRecipes(i, 2) = "HQ1: Famous Carrot Broth x2,HQ2: Famous Carrot Broth x4,HQ3: Famous Carrot Broth x8"
        CookingRecipes(i, 3) = "3"
        'Salted Hare
        i = i + 1
        CookingRecipes(i, 0) = "Salted Hare"
        CookingRecipes(i, 1) = "Fire,Hare Meat,Rock Salt"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "3"
        'Peeled Crayfish
        i = i + 1
        CookingRecipes(i, 0) = "Peeled Crayfish"
        ' Wind appears as the element here. The element names used in column 1 across this table
        ' include Earth, Ice, Water, Fire, Wind, Dark and Lightning. Any code that maps an element
        ' string to an icon, a count or an enum value needs an entry for each of them, and a
        ' case-sensitive match, because the stored strings are capitalised exactly this way.
        CookingRecipes(i, 1) = "Wind,Crayfish"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "3"
        'Honeyed Egg
        i = i + 1
        CookingRecipes(i, 0) = "Honeyed Egg"
        CookingRecipes(i, 1) = "Water,Bird Egg,Honey"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "3"
        'Sweet Lizard
        i = i + 1
        CookingRecipes(i, 0) = "Sweet Lizard"
        CookingRecipes(i, 1) = "Fire,Lizard Tail,Honey"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "3"
        'Hard-Boiled Egg
        i = i + 1
        CookingRecipes(i, 0) = "Hard-Boiled Egg"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Lizard Egg"
        CookingRecipes(i, 2) = "HQ: Soft-Boiled Egg"
        ' Hard-Boiled Egg appears here at level 4 with a Lizard Egg and again further down at
        ' level 6 with a Bird Egg, and both rows list the same HQ name. Because rows are ordered
        ' by level, alternate rows for one product can sit far apart. Grouping by name therefore
        ' needs a pass over the whole table rather than a look at neighbouring rows.
        CookingRecipes(i, 3) = "4"
        'Pebble Soup
        i = i + 1
        CookingRecipes(i, 0) = "Pebble Soup"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Flint Stone x3"
        CookingRecipes(i, 2) = "HQ: Wisdom Soup"
        CookingRecipes(i, 3) = "5"
        'Grilled Hare
        i = i + 1
        CookingRecipes(i, 0) = "Grilled Hare"
        CookingRecipes(i, 1) = "Fire,Dried Marjoram,Hare Meat"
        CookingRecipes(i, 2) = "HQ: Grilled Black Hare"
        CookingRecipes(i, 3) = "6"
        'Hard-Boiled Egg
        i = i + 1
        CookingRecipes(i, 0) = "Hard-Boiled Egg"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Distilled Water"
        CookingRecipes(i, 2) = "HQ: Soft-Boiled Egg"
        CookingRecipes(i, 3) = "6"
        'Herbal Broth
        i = i + 1
        CookingRecipes(i, 0) = "Herbal Broth x4"
        CookingRecipes(i, 1) = "Water,Beaugreens x2,Frost Turnip x2"
        CookingRecipes(i, 2) = "HQ1: Singing Herbal Broth x2,HQ2: Singing Herbal Broth x4,HQ3: Singing Herbal Broth x8"
        CookingRecipes(i, 3) = "7"
        'Peeled Lobster
        i = i + 1
        CookingRecipes(i, 0) = "Peeled Lobster"
        CookingRecipes(i, 1) = "Wind,Gold Lobster"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "7"
        'Cheese Sandwich
        i = i + 1
        CookingRecipes(i, 0) = "Cheese Sandwich"
        ' Ingredient lists vary in length. This row has the element plus six ingredients, and
        ' later rows reach eight ingredients after the element, sometimes with a key-item field in
        ' front as well. Any structure built from a split of column 1 has to take its size from
        ' the split result rather than from a fixed width.
        CookingRecipes(i, 1) = "Fire,Black Pepper,Chalaimbille,Crying Mustard,Grauberg Lettuce,Mithran Tomato,White Bread"
        CookingRecipes(i, 2) = "HQ: Cheese Sandwich +1"
        CookingRecipes(i, 3) = "7"
        'Salmon Sub Sandwich
        i = i + 1
        CookingRecipes(i, 0) = "Salmon Sub Sandwich"
        CookingRecipes(i, 1) = "Earth,Apple Vinegar,Black Bread,Crying Mustard,La Theine Cabbage,Mithran Tomato,Smoked Salmon"
        CookingRecipes(i, 2) = "HQ: Ilm-Long Salmon Sub"
        CookingRecipes(i, 3) = "8"
        'Shadow Apple
        i = i + 1
        CookingRecipes(i, 0) = "Shadow Apple"
        CookingRecipes(i, 1) = "Water,Coffee Powder,Faerie Apple"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "8"
        'Speed Apple
        i = i + 1
        CookingRecipes(i, 0) = "Speed Apple"
        CookingRecipes(i, 1) = "Water,Faerie Apple,Honey"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "8"
        'Stamina Apple
        i = i + 1
        CookingRecipes(i, 0) = "Stamina Apple"
        CookingRecipes(i, 1) = "Water,Faerie Apple,Yogurt"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "8"
        'Boiled Crayfish
        i = i + 1
        CookingRecipes(i, 0) = "Boiled Crayfish"
        CookingRecipes(i, 1) = "Fire,Crayfish,Distilled Water,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Steamed Crayfish"
        CookingRecipes(i, 3) = "9"
        'Pet Food Alpha Biscuit x12
        i = i + 1
        ' A multiword product name sits in front of the count, so the suffix must be found by
        ' searching from the end. Splitting "Pet Food Alpha Biscuit x12" at its last " x" gives
        ' "Pet Food Alpha Biscuit" and "12". Splitting on every space instead would break the name
        ' into four words and leave the count as a fifth token.
        CookingRecipes(i, 0) = "Pet Food Alpha Biscuit x12"
        CookingRecipes(i, 1) = "Earth,Bird Egg,Distilled Water,Hare Meat,Horo Flour"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "9"
        'Ayran
        i = i + 1
        CookingRecipes(i, 0) = "Ayran"
        CookingRecipes(i, 1) = "Ice,Distilled Water,Kazham Peppers,Rock Salt,Yogurt"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "10"
        'Orange Juice
        i = i + 1
        CookingRecipes(i, 0) = "Orange Juice"
        CookingRecipes(i, 1) = "Water,Saruta Orange x4"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "10"
        'Carrion Broth
        i = i + 1
        CookingRecipes(i, 0) = "Carrion Broth x4"
        CookingRecipes(i, 1) = "Water,Gelatin,Hare Meat x2,Rotten Meat"
        CookingRecipes(i, 2) = "HQ1: Cold Carrion Broth x2,HQ2: Cold Carrion Broth x4,HQ3: Cold Carrion Broth x8"
        CookingRecipes(i, 3) = "11"
        'Sliced Sardine x2
        i = i + 1
        CookingRecipes(i, 0) = "Sliced Sardine x2"
        CookingRecipes(i, 1) = "Wind,Hamsi"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "11"
        'Dried Date
        i = i + 1
        CookingRecipes(i, 0) = "Dried Date"
        CookingRecipes(i, 1) = "Ice,Date"
        CookingRecipes(i, 2) = "HQ: Dried Date +1"
        CookingRecipes(i, 3) = "11"
        'Herb Paste
        i = i + 1
        CookingRecipes(i, 0) = "Herb Paste x2"
        CookingRecipes(i, 1) = "Water,Distilled Water,La Theine Millet,Lizard Egg,Tokopekko Wildgrass x2"
        CookingRecipes(i, 2) = "HQ1: Herb Paste x4,HQ2: Herb Paste x6,HQ3: Herb Paste x8"
        CookingRecipes(i, 3) = "11"
        'Sairui-Ran
        i = i + 1
        CookingRecipes(i, 0) = "Sairui-Ran x33"
        CookingRecipes(i, 1) = "Earth,Bast Parchment,Bird Egg,Bomb Ash,Kazham Peppers"
        ' HQ tiers can stop at two. Splitting this cell on "," gives only "HQ1: Sairui-Ran x66"
        ' and "HQ2: Sairui-Ran x99". Code that reads a third tier must check how many pieces the
        ' split returned before indexing into it.
        CookingRecipes(i, 2) = "HQ1: Sairui-Ran x66,HQ2: Sairui-Ran x99"
        ' The main level can carry a marker. Splitting "11 (Sub), Alchemy (28)" on ", " gives "11
        ' (Sub)" and "Alchemy (28)". Reading the characters before the first space of the first
        ' piece yields "11", whereas converting the whole first piece to a number fails on "
        ' (Sub)". The other craft's level here, 28, is higher than the main level 11, so the two
        ' numbers are independent of each other.
        CookingRecipes(i, 3) = "11 (Sub), Alchemy (28)"
        'Sliced Sardine x2
        i = i + 1
        CookingRecipes(i, 0) = "Sliced Sardine x2"
        CookingRecipes(i, 1) = "Wind,Bastore Sardine"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "11"
        'Honey x4
        i = i + 1
        CookingRecipes(i, 0) = "Honey x4"
        CookingRecipes(i, 1) = "Wind,Beehive Chip x4"
        CookingRecipes(i, 2) = "HQ1: Honey x6,HQ2: Honey x9,HQ3: Honey x12"
        CookingRecipes(i, 3) = "12"
        'Dried Marjoram x9
        i = i + 1
        CookingRecipes(i, 0) = "Dried Marjoram x9"
        CookingRecipes(i, 1) = "Ice,Fresh Marjoram x8"
        ' A single "HQ: " entry can carry its own count. Parsing "HQ: Dried Marjoram x12" gives
        ' the name "Dried Marjoram" and the count 12, against 9 in column 0 of the same row. So
        ' the HQ outcome can be the same item in a larger amount, not only a different item.
        CookingRecipes(i, 2) = "HQ: Dried Marjoram x12"
        ' Here the main level has no marker, and the other craft follows directly: "13, Alchemy
        ' (5)" splits into "13" and "Alchemy (5)". Pulling the number out of the parentheses means
        ' taking the text between "(" and ")", which gives "5" here.
        CookingRecipes(i, 3) = "13, Alchemy (5)"
        'Sliced Cod x6
        i = i + 1
        CookingRecipes(i, 0) = "Sliced Cod x6"
        CookingRecipes(i, 1) = "Wind,Tiger Cod"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "13"
        'Army Biscuit
        i = i + 1
        CookingRecipes(i, 0) = "Army Biscuit"
        CookingRecipes(i, 1) = "Fire,Honey,Rye Flour,San d'Orian Flour,Selbina Butter,Simsim,Yogurt"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "14"
        'Tortilla x4
        i = i + 1
        CookingRecipes(i, 0) = "Tortilla x4"
        CookingRecipes(i, 1) = "Fire,Millioncorn,Olive Oil,Rock Salt,San d'Orian Flour"
        CookingRecipes(i, 2) = "HQ1: Tortilla Bueno x6,HQ2: Tortilla Bueno x9,HQ3: Tortilla Bueno x12"
        CookingRecipes(i, 3) = "14"
        'Bug Broth
        i = i + 1
        CookingRecipes(i, 0) = "Bug Broth x4"
        CookingRecipes(i, 1) = "Water,Lugworm x2,Shell Bug x2"
        CookingRecipes(i, 2) = "HQ1: Quadav Broth x2,HQ2: Quadav Broth x4,HQ3: Quadav Broth x8"
        CookingRecipes(i, 3) = "15"
        'Slice of Bluetail x4
        i = i + 1
        CookingRecipes(i, 0) = "Slice of Bluetail x4"
        CookingRecipes(i, 1) = "Wind,Bluetail"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "15"
        'Roast Mushroom
        i = i + 1
        CookingRecipes(i, 0) = "Roast Mushroom"
        CookingRecipes(i, 1) = "Fire,Danceshroom x2,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Witch Kabob"
        CookingRecipes(i, 3) = "16"
        'Roast Mushroom
        i = i + 1
        CookingRecipes(i, 0) = "Roast Mushroom"
        ' Column 1 is not kept in a fixed order across variants. In the previous row, field 1 is
        ' "Danceshroom x2" and field 2 is "Rock Salt". In this row, field 1 is "Rock Salt" and
        ' field 2 is "Sleepshroom x2". Comparing two recipes position by position would line up
        ' different items, so a comparison has to treat the fields as a set.
        CookingRecipes(i, 1) = "Fire,Rock Salt,Sleepshroom x2"
        CookingRecipes(i, 2) = "HQ: Witch Kabob"
        CookingRecipes(i, 3) = "16"
        'Roast Mushroom
        i = i + 1
        CookingRecipes(i, 0) = "Roast Mushroom"
        CookingRecipes(i, 1) = "Fire,Rock Salt,Woozyshroom x2"
        CookingRecipes(i, 2) = "HQ: Witch Kabob"
        ' The three Roast Mushroom rows share the element, the salt, the level and the HQ name,
        ' and differ only in which mushroom is doubled. A display that lists one row per product
        ' name would hide two of them. One that lists every row shows the same product three times
        ' at level 16.
        CookingRecipes(i, 3) = "16"
        'Roast Mutton
        i = i + 1
        CookingRecipes(i, 0) = "Roast Mutton"
        CookingRecipes(i, 1) = "Fire,Dried Marjoram,Giant Sheep Meat,Mhaura Garlic"
        CookingRecipes(i, 2) = "HQ: Juicy Mutton"
        CookingRecipes(i, 3) = "17"
        'Slice of Carp x2
        i = i + 1
        CookingRecipes(i, 0) = "Slice of Carp x2"
        CookingRecipes(i, 1) = "Wind,Forest Carp"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "17"
        'Slice of Carp x2
        i = i + 1
        CookingRecipes(i, 0) = "Slice of Carp x2"
        CookingRecipes(i, 1) = "Wind,Moat Carp"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "17"
        'Lik Kabob
        i = i + 1
        CookingRecipes(i, 0) = "Lik Kabob"
        CookingRecipes(i, 1) = "Fire,Bomb Arm,Lik"
        CookingRecipes(i, 2) = "HQ: Grilled Lik"
        CookingRecipes(i, 3) = "18"
        'Pea Soup
        i = i + 1
        CookingRecipes(i, 0) = "Pea Soup"
        CookingRecipes(i, 1) = "Fire,Blue Peas x3,Distilled Water,Dried Marjoram,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Emerald Soup"
        CookingRecipes(i, 3) = "18"
        'Pet Food Beta Biscuit x6
        i = i + 1
        CookingRecipes(i, 0) = "Pet Food Beta Biscuit x6"
        CookingRecipes(i, 1) = "Earth,Apkallu Egg,Distilled Water,Horo Flour,Karakul Meat"
        CookingRecipes(i, 2) = "HQ: Pet Food Beta Biscuit x12"
        ' This row and the next both make Pet Food Beta Biscuit once the suffix is stripped, but
        ' in counts 6 and 12 and from different ingredients. Their column 2 values also differ:
        ' this row offers an HQ result of the same biscuit in amount 12, while the next row stores
        ' "None".
        CookingRecipes(i, 3) = "19"
        'Pet Food Beta Biscuit x12
        i = i + 1
        CookingRecipes(i, 0) = "Pet Food Beta Biscuit x12"
        CookingRecipes(i, 1) = "Earth,Bird Egg,Distilled Water,Giant Sheep Meat,Horo Flour"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "19"
        'Roast Carp
        i = i + 1
        CookingRecipes(i, 0) = "Roast Carp"
        CookingRecipes(i, 1) = "Fire,Forest Carp,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Broiled Carp"
        ' Roast Carp repeats in the following row with Moat Carp in place of Forest Carp, and both
        ' share the HQ result Broiled Carp. The same Forest Carp and Moat Carp pairing shows up in
        ' the Slice of Carp and Carp Sushi rows, so alternates for one ingredient recur across
        ' several products.
        CookingRecipes(i, 3) = "19"
        'Roast Carp
        i = i + 1
        CookingRecipes(i, 0) = "Roast Carp"
        CookingRecipes(i, 1) = "Fire,Moat Carp,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Broiled Carp"
        CookingRecipes(i, 3) = "19"
        'Lik Kabob
        i = i + 1
        CookingRecipes(i, 0) = "Lik Kabob"
        CookingRecipes(i, 1) = "Fire,Bomb Arm,Lik"
        CookingRecipes(i, 2) = "HQ: Grilled Lik"
        CookingRecipes(i, 3) = "19"
        'Apple Juice
        i = i + 1
        CookingRecipes(i, 0) = "Apple Juice"
        CookingRecipes(i, 1) = "Water,Faerie Apple x4"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "20"
        'Selbina Butter
        i = i + 1
        CookingRecipes(i, 0) = "Selbina Butter x4"
        CookingRecipes(i, 1) = "Ice,Rock Salt,Selbina Milk"
        CookingRecipes(i, 2) = "HQ1: Selbina Butter x6,HQ2: Selbina Butter x9,HQ3: Selbina Butter x12"
        ' Tier counts here grow from the base amount of 4 to 6, 9 and 12. Column 0 keeps only the
        ' base amount. To show the largest possible yield, the tiers must be parsed, taking the
        ' number after the last " x" of each piece: 6, 9, 12, whose largest is 12.
        CookingRecipes(i, 3) = "20"
        'Roast Pipira
        i = i + 1
        CookingRecipes(i, 0) = "Roast Pipira"
        CookingRecipes(i, 1) = "Fire,Pipira,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Broiled Pipira"
        CookingRecipes(i, 3) = "21"
        'Soy Milk
        i = i + 1
        CookingRecipes(i, 0) = "Soy Milk"
        CookingRecipes(i, 1) = "Fire,Blue Peas x2,Distilled Water"
        CookingRecipes(i, 2) = "HQ1: Soy Milk x2,HQ2: Soy Milk x3,HQ3: Soy Milk x4"
        CookingRecipes(i, 3) = " 21"
        'Vegetable Paste
        i = i + 1
        CookingRecipes(i, 0) = "Vegetable Paste x2"
        CookingRecipes(i, 1) = "Water,Distilled Water,Gysahl Greens x2,La Theine Millet,Lizard Egg"
        CookingRecipes(i, 2) = "HQ1: Vegetable Paste x4,HQ2: Vegetable Paste x6,HQ3: Vegetable Paste x8"
        CookingRecipes(i, 3) = "21"
        'Baked Popoto
        i = i + 1
        CookingRecipes(i, 0) = "Baked Popoto"
        CookingRecipes(i, 1) = "Fire,Popoto,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Pipin' Hot Popoto"
        CookingRecipes(i, 3) = "22"
        'White Honey x4
        i = i + 1
        CookingRecipes(i, 0) = "White Honey x4"
        CookingRecipes(i, 1) = "Wind,Pephredo Hive Chip x4"
        CookingRecipes(i, 2) = "HQ1: White Honey x6,HQ2: White Honey x9,HQ3: White Honey x12"
        CookingRecipes(i, 3) = "22"
        'Baked Apple
        i = i + 1
        CookingRecipes(i, 0) = "Baked Apple"
        CookingRecipes(i, 1) = "Fire,Cinnamon,Faerie Apple,Maple Sugar,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Sweet Baked Apple"
        CookingRecipes(i, 3) = "23"
        'Goblin Chocolate x33
        i = i + 1
        CookingRecipes(i, 0) = "Goblin Chocolate x33"
        ' Dark is the element in this row. The count on "Goblin Chocolate x33" is a two-digit
        ' number, and the HQ3 tier reaches 99, so a parser must read every digit after " x" rather
        ' than a single character.
        CookingRecipes(i, 1) = "Dark,Cobalt Jellyfish,Honey,Kukuru Bean x3,Selbina Milk,Sunflower Seeds,Wijnruit"
        CookingRecipes(i, 2) = "HQ1: Hobgoblin Chocolate x33,HQ2: Hobgoblin Chocolate x66,HQ3: Hobgoblin Chocolate x99"
        CookingRecipes(i, 3) = "23"
        'Peperoncino
        i = i + 1
        CookingRecipes(i, 0) = "Peperoncino"
        ' Some rows put a key-item requirement before the element. Splitting this value gives
        ' "Noodle Kneading (Key Item)" at index 0 and "Fire" at index 1. Code that reads index 0
        ' as the element would get the key item instead. These entries can be detected by their "
        ' (Key Item)" ending. The key items named in this table are Noodle Kneading, Patissier,
        ' Raw Fish Handling and Stewpot Mastery.
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Kazham Peppers,Mhaura Garlic,Misareaux Parsley,Olive Oil,Rock Salt,Spaghetti"
        ' A tier can change both the count and the variant of the name. HQ1 is "Peperoncino x4",
        ' and HQ2 is "Peperoncino +1 x2". The "+1" belongs to the name, so splitting at the last "
        ' x" gives "Peperoncino +1" with count 2. Splitting at the first "+" or space would lose
        ' part of the name.
        CookingRecipes(i, 2) = "HQ1: Peperoncino x4,HQ2: Peperoncino +1 x2,HQ3: Peperoncino +1 x4"
        CookingRecipes(i, 3) = "23"
        'Puls
        i = i + 1
        CookingRecipes(i, 0) = "Puls"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Honey,Horo Flour,Rye Flour"
        CookingRecipes(i, 2) = "HQ: Delicious Puls"
        CookingRecipes(i, 3) = "24"
        'Salsa x12
        i = i + 1
        CookingRecipes(i, 0) = "Salsa x12"
        CookingRecipes(i, 1) = "Water,Gysahl Greens,Kazham Peppers,Mithran Tomato,Rock Salt,Wild Onion"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "24"
        'Roast Coffee Beans
        i = i + 1
        CookingRecipes(i, 0) = "Roast Coffee Beans x2"
        CookingRecipes(i, 1) = "Fire,Coffee Beans"
        CookingRecipes(i, 2) = "HQ1: Roast Coffee Beans x4,HQ2: Roast Coffee Beans x6,HQ3: Roast Coffee Beans x8"
        CookingRecipes(i, 3) = "25"
        'Roasted Almond x2
        i = i + 1
        CookingRecipes(i, 0) = "Roasted Almond x2"
        CookingRecipes(i, 1) = "Fire,Almond"
        CookingRecipes(i, 2) = "HQ1: Roasted Almond x4,HQ2: Roasted Almond x6,HQ3: Roasted Almond x8"
        ' Roasted Almond x2 is later named, without its suffix, as the ingredient "Roasted Almond"
        ' in the Witch Nougat row. Resolving that ingredient to this row means stripping " x2"
        ' from column 0 first, which gives an exact match on "Roasted Almond".
        CookingRecipes(i, 3) = "25"
        'Vegetable Soup
        i = i + 1
        CookingRecipes(i, 0) = "Vegetable Soup"
        CookingRecipes(i, 1) = "Fire,Bay Leaves,Distilled Water,Eggplant,Frost Turnip,La Theine Cabbage,Rock Salt,San d'Orian Carrot,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Vegetable Broth"
        CookingRecipes(i, 3) = "25"
        'Meat Jerky x2
        i = i + 1
        CookingRecipes(i, 0) = "Meat Jerky x2"
        CookingRecipes(i, 1) = "Ice,Dried Marjoram,Giant Sheep Meat,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Sheep Jerky x2"
        CookingRecipes(i, 3) = "26"
        'Vegetable Gruel
        i = i + 1
        CookingRecipes(i, 0) = "Vegetable Gruel"
        CookingRecipes(i, 1) = "Fire,Beaugreens,Chamomile,Distilled Water,Frost Turnip,Rarab Tail,San d'Orian Flour"
        CookingRecipes(i, 2) = "HQ: Medicinal Gruel"
        CookingRecipes(i, 3) = "26"
        'Boiled Crab
        i = i + 1
        CookingRecipes(i, 0) = "Boiled Crab"
        CookingRecipes(i, 1) = "Fire,Bay Leaves,Distilled Water,Land Crab Meat,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Steamed Crab"
        CookingRecipes(i, 3) = "27"
        'Zoni
        i = i + 1
        CookingRecipes(i, 0) = "Zoni"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Lakerda,Rock Salt,San d'Orian Carrot,Sticky Rice,Tiger Cod,Tokopekko Wildgrass,Ziz Meat"
        CookingRecipes(i, 2) = "HQ: Zesty Zoni"
        CookingRecipes(i, 3) = "27"
        'Meat Broth
        i = i + 1
        CookingRecipes(i, 0) = "Meat Broth x4"
        CookingRecipes(i, 1) = "Water,Dhalmel Meat,Gelatin,Giant Sheep Meat,Hare Meat"
        CookingRecipes(i, 2) = "HQ1: Warm Meat Broth x2,HQ2: Warm Meat Broth x4,HQ3: Warm Meat Broth x8"
        CookingRecipes(i, 3) = "28"
        'Pomodoro Sauce x4
        i = i + 1
        CookingRecipes(i, 0) = "Pomodoro Sauce x4"
        CookingRecipes(i, 1) = "Water,Bay Leaves,Black Pepper,Holy Basil,Misareaux Parsley,Mithran Tomato,Olive Oil,Rock Salt,Wild Onion"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "28"
        'Vegetable Gruel
        i = i + 1
        CookingRecipes(i, 0) = "Vegetable Gruel"
        CookingRecipes(i, 1) = "Fire,Batagreens,Chamomile,Distilled Water,Frost Turnip,Rarab Tail,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ: Medicinal Gruel"
        CookingRecipes(i, 3) = "28"
        'Dhalmel Steak
        i = i + 1
        CookingRecipes(i, 0) = "Dhalmel Steak"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Dhalmel Meat,Olive Oil"
        CookingRecipes(i, 2) = "HQ: Wild Steak"
        CookingRecipes(i, 3) = "29"
        'Insect Ball x12
        i = i + 1
        CookingRecipes(i, 0) = "Insect Ball x12"
        CookingRecipes(i, 1) = "Earth,Distilled Water,Little Worm,Millioncorn"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "29"
        'Pet Food Gamma Biscuit x6
        i = i + 1
        CookingRecipes(i, 0) = "Pet Food Gamma Biscuit x6"
        CookingRecipes(i, 1) = "Earth,Bird Egg,Dhalmel Meat,Distilled Water,Horo Flour"
        CookingRecipes(i, 2) = "HQ1: Pet Food Gamma Biscuit x8,HQ2: Pet Food Gamma Biscuit x10,HQ3: Pet Food Gamma Biscuit x12"
        CookingRecipes(i, 3) = "29"
        'Smoked Salmon x4
        i = i + 1
        CookingRecipes(i, 0) = "Smoked Salmon x4"
        CookingRecipes(i, 1) = "Fire,Cheval Salmon,Rock Salt,Walnut Log"
        CookingRecipes(i, 2) = "None"
        ' Other-craft names vary from row to row. Alchemy, Leathercraft, Woodworking and
        ' Clothcraft all appear in column 3. A reader that builds a per-craft filter should take
        ' the name from each piece before " (" rather than compare against a fixed list.
        CookingRecipes(i, 3) = "29, Woodworking (9)"
        'Pineapple Juice
        i = i + 1
        CookingRecipes(i, 0) = "Pineapple Juice"
        CookingRecipes(i, 1) = "Water,Kazham Pineapple x2"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "30"
        'Anchovy
        i = i + 1
        CookingRecipes(i, 0) = "Anchovy"
        CookingRecipes(i, 1) = "Dark,Bay Leaves,Icefish x4,Olive Oil,Rock Salt"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "31"
        'Anchovy
        i = i + 1
        CookingRecipes(i, 0) = "Anchovy"
        CookingRecipes(i, 1) = "Dark,Bay Leaves,Sandfish x4,Olive Oil,Rock Salt"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "31"
        'Carrot Paste
        i = i + 1
        CookingRecipes(i, 0) = "Carrot Paste x2"
        CookingRecipes(i, 1) = "Water,Distilled Water,La Theine Millet,Lizard Egg,Vomp Carrot x2"
        CookingRecipes(i, 2) = "HQ1: Carrot Paste x4,HQ2: Carrot Paste x6,HQ3: Carrot Paste x8"
        CookingRecipes(i, 3) = "31"
        'Rice Ball x4
        i = i + 1
        CookingRecipes(i, 0) = "Rice Ball x4"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Pamtam Kelp,Rock Salt,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Rogue Rice Ball x2,HQ2: Rogue Rice Ball x3,HQ3: Rogue Rice Ball x4"
        CookingRecipes(i, 3) = "31"
        'Salmon Eggs x3
        i = i + 1
        CookingRecipes(i, 0) = "Salmon Eggs x3"
        CookingRecipes(i, 1) = "Lightning,Cheval Salmon"
        CookingRecipes(i, 2) = "HQ1: Salmon Eggs x6,HQ2: Salmon Eggs x9,HQ3: Salmon Eggs x12"
        CookingRecipes(i, 3) = "31"
        'Sardine Ball x12
        i = i + 1
        CookingRecipes(i, 0) = "Sardine Ball x12"
        CookingRecipes(i, 1) = "Earth,Bastore Sardine,Distilled Water,Horo Flour"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "31"
        'Acorn Cookie x33
        i = i + 1
        CookingRecipes(i, 0) = "Acorn Cookie x33"
        CookingRecipes(i, 1) = "Fire,Acorn x4,Crawler Egg,Honey,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "HQ1: Wild Cookie x33,HQ2: Wild Cookie x66,HQ3: Wild Cookie x99"
        CookingRecipes(i, 3) = "32"
        'Beverage Barrel
        i = i + 1
        CookingRecipes(i, 0) = "Beverage Barrel"
        CookingRecipes(i, 1) = "Earth,Grape Juice x3,Oak Lumber x2,Water Barrel"
        CookingRecipes(i, 2) = "None"
        ' "(Sub)" appears again, here with the other craft at level 67 while the main level is 32.
        ' Rows are ordered only by the main number, so this recipe sits among level-32 rows even
        ' though the other craft's level is more than twice as high.
        CookingRecipes(i, 3) = "32 (Sub), Woodworking (67)"
        'Fire Biscuit
        i = i + 1
        CookingRecipes(i, 0) = "Fire Biscuit"
        CookingRecipes(i, 1) = "Fire,Acorn x3,Crawler Egg,Honey,Kazham Peppers,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "32"

        'Pepper Biscuit
        i = i + 1
        CookingRecipes(i, 0) = "Pepper Biscuit"
        CookingRecipes(i, 1) = "Fire,Acorn x3,Black Pepper,Crawler Egg,Honey,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "32"
        'Roast Trout
        i = i + 1
        CookingRecipes(i, 0) = "Roast Trout"
        CookingRecipes(i, 1) = "Fire,Alabaligi,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Broiled Trout"
        CookingRecipes(i, 3) = "32"
        'Roast Trout
        i = i + 1
        CookingRecipes(i, 0) = "Roast Trout"
        CookingRecipes(i, 1) = "Fire,Rock Salt,Shining Trout"
        CookingRecipes(i, 2) = "HQ: Broiled Trout"
        CookingRecipes(i, 3) = "32"
        'Nebimonite Bake
        i = i + 1
        CookingRecipes(i, 0) = "Nebimonite Bake"
        CookingRecipes(i, 1) = "Fire,Mhaura Garlic,Nebimonite,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Buttered Nebimonite"
        CookingRecipes(i, 3) = "33"
        'Ortolana
        i = i + 1
        CookingRecipes(i, 0) = "Ortolana"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Eggplant,Frost Turnip,Kazham Peppers,Mhaura Garlic,Nopales,Olive Oil,Rock Salt,Spaghetti"
        CookingRecipes(i, 2) = "HQ: Ortolana +1"
        CookingRecipes(i, 3) = "33"
        'Trout Ball x12
        i = i + 1
        CookingRecipes(i, 0) = "Trout Ball x12"
        CookingRecipes(i, 1) = "Earth,Distilled Water,Rye Flour,Shining Trout"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "33"
        'Trout Ball x12
        i = i + 1
        CookingRecipes(i, 0) = "Trout Ball x12"
        CookingRecipes(i, 1) = "Earth,Distilled Water,Rye Flour,Alabaligi"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "33"
        'Black Bread
        i = i + 1
        CookingRecipes(i, 0) = "Black Bread x4"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Rock Salt,Rye Flour"
        CookingRecipes(i, 2) = "HQ: Pumpernickel x4"
        CookingRecipes(i, 3) = "34"
        'Iron Bread x4
        i = i + 1
        CookingRecipes(i, 0) = "Iron Bread x4"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Rock Salt,San d'Orian Flour"
        CookingRecipes(i, 2) = "HQ: Steel Bread x4"
        CookingRecipes(i, 3) = "34"
        'Maple Cake
        i = i + 1
        CookingRecipes(i, 0) = "Maple Cake"
        ' Patissier is another key-item prefix, and it moves the element to index 1 just as Noodle
        ' Kneading does. This row has eight comma fields in total: the key item, Fire, and six
        ' ingredients. The rest of the row follows the plain formats.
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Apkallu Egg,Bird Egg,Maple Sugar,Olive Oil,San d'Orian Flour,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Silken Siesta"
        CookingRecipes(i, 3) = "35"
        'Meatball x12
        i = i + 1
        CookingRecipes(i, 0) = "Meatball x12"
        CookingRecipes(i, 1) = "Earth,Distilled Water,Hare Meat,San d'Orian Flour"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "35"
        'Mushroom Soup
        i = i + 1
        CookingRecipes(i, 0) = "Mushroom Soup"
        CookingRecipes(i, 1) = "Fire,Coral Fungus,Danceshroom,Distilled Water,Rock Salt,Scream Fungus"
        CookingRecipes(i, 2) = "HQ: Witch Soup"
        CookingRecipes(i, 3) = "35"
        'Cherry Macaron
        i = i + 1
        CookingRecipes(i, 0) = "Cherry Macaron"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Lizard Egg,Maple Sugar,Yagudo Cherry,Almond"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "35"
        'Buffalo Jerky x2
        i = i + 1
        CookingRecipes(i, 0) = "Buffalo Jerky x2"
        CookingRecipes(i, 1) = "Ice,Buffalo Meat,Dried Marjoram,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Bison Jerky x2"
        CookingRecipes(i, 3) = "36"
        'Windurst Salad
        i = i + 1
        CookingRecipes(i, 0) = "Windurst Salad"
        CookingRecipes(i, 1) = "Wind,Apple Vinegar,Kazham Pineapple,La Theine Cabbage,Mithran Tomato,Pamamas,Rolanberry,San d'Orian Carrot,Yagudo Cherry"
        CookingRecipes(i, 2) = "HQ: Timbre Timbers Salad"
        CookingRecipes(i, 3) = "36"
        'Bloody Chocolate x3
        i = i + 1
        CookingRecipes(i, 0) = "Bloody Chocolate x3"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Flytrap Leaf,Kukuru Bean x4,Maple Sugar,Selbina Milk"
        CookingRecipes(i, 2) = "HQ1: Bloody Chocolate x6,HQ2: Bloody Chocolate x9,HQ3: Bloody Chocolate x12"
        CookingRecipes(i, 3) = "37"
        'Bubble Chocolate x12
        i = i + 1
        CookingRecipes(i, 0) = "Bubble Chocolate x12"
        CookingRecipes(i, 1) = "Fire,Maple Sugar,Kukuru Bean x4,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Heart Chocolate"
        CookingRecipes(i, 3) = "37"
        'Fish Broth x2
        i = i + 1
        CookingRecipes(i, 0) = "Fish Broth x2"
        CookingRecipes(i, 1) = "Water,Bastore Sardine x4"
        ' A tier can omit its count. "HQ1: Fish Oil Broth" has no " x" suffix, while the HQ2 and
        ' HQ3 pieces end in " x2" and " x3". A parser that expects digits after " x" in every tier
        ' must handle the case where no suffix exists.
        CookingRecipes(i, 2) = "HQ1: Fish Oil Broth,HQ2: Fish Oil Broth x2,HQ3: Fish Oil Broth x3"
        CookingRecipes(i, 3) = "37"
        'Fish Broth x2
        i = i + 1
        CookingRecipes(i, 0) = "Fish Broth x2"
        CookingRecipes(i, 1) = "Water,Hamsi x4"
        ' This row makes the same "Fish Broth x2" as the row above but stores "None" in column 2,
        ' while the Bastore Sardine row lists three tiers. Column 2 describes this exact row, so
        ' the HQ outcomes cannot be copied from one variant of a product to another.
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "37"
        'Dancing Herbal Broth x4
        i = i + 1
        CookingRecipes(i, 0) = "Dancing Herbal Broth x4"
        CookingRecipes(i, 1) = "Water,Beaugreens x2,Frost Turnip,Napa"
        CookingRecipes(i, 2) = "HQ1: Dancing Herbal Broth x6,HQ2: Dancing Herbal Broth x8,HQ3: Dancing Herbal Broth x10"
        CookingRecipes(i, 3) = "37"
        'Jack-o'-Lantern
        i = i + 1
        CookingRecipes(i, 0) = "Jack-o'-Lantern"
        CookingRecipes(i, 1) = "Fire,Beeswax,Ogre Pumpkin"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "38"
        'Meat Mithkabob x6
        i = i + 1
        CookingRecipes(i, 0) = "Meat Mithkabob x6"
        CookingRecipes(i, 1) = "Fire,Cockatrice Meat,Kazham Peppers,Mhaura Garlic,Wild Onion"
        CookingRecipes(i, 2) = "HQ1: Meat Mithkabob x12,HQ2: Meat Chiefkabob x6,HQ3: Meat Chiefkabob x12"
        CookingRecipes(i, 3) = "38"
        'Meat Mithkabob x6
        i = i + 1
        CookingRecipes(i, 0) = "Meat Mithkabob x6"
        CookingRecipes(i, 1) = "Fire,Kazham Peppers,Mhaura Garlic,Wild Onion,Ziz Meat"
        CookingRecipes(i, 2) = "HQ1: Meat Mithkabob x12,HQ2: Meat Chiefkabob x6,HQ3: Meat Chiefkabob x12"
        CookingRecipes(i, 3) = "38"
        'Balik Sandvici
        i = i + 1
        CookingRecipes(i, 0) = "Balik Sandvici"
        CookingRecipes(i, 1) = "Fire,Kitron,Mithran Tomato,Olive Oil,Rock Salt,Uskumru,White Bread,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Balik Sandvici +1"
        CookingRecipes(i, 3) = "39"
        'Cotton Tofu x4
        i = i + 1
        CookingRecipes(i, 0) = "Cotton Tofu x4"
        CookingRecipes(i, 1) = "Earth,Bittern,Cotton Cloth,Soy Milk"
        CookingRecipes(i, 2) = "HQ1: Cotton Tofu x6,HQ2: Cotton Tofu x9,HQ3: Cotton Tofu x12"
        CookingRecipes(i, 3) = "39, Clothcraft (2)"
        'Pet Food Delta Biscuit x6
        i = i + 1
        CookingRecipes(i, 0) = "Pet Food Delta Biscuit x6"
        CookingRecipes(i, 1) = "Earth,Bird Egg,Distilled Water,Land Crab Meat,Rye Flour"
        CookingRecipes(i, 2) = "HQ1: Pet Food Delta Biscuit x8,HQ2: Pet Food Delta Biscuit x10,HQ3: Pet Food Delta Biscuit x12"
        CookingRecipes(i, 3) = "39"
        'Melanzane x2
        i = i + 1
        CookingRecipes(i, 0) = "Melanzane x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Eggplant,Kazham Peppers,Mhaura Garlic,Olive Oil,Pomodoro Sauce,Rock Salt,Spaghetti,Wild Onion"
        CookingRecipes(i, 2) = "HQ1: Melanzane x4,HQ2: Melanzane x6,HQ3: Melanzane +1 x2"
        CookingRecipes(i, 3) = "40"
        'Sutlac
        i = i + 1
        CookingRecipes(i, 0) = "Sutlac"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Apkallu Egg,Cornstarch,Imperial Rice,Maple Sugar,Rock Salt,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Sutlac +1"
        CookingRecipes(i, 3) = "40"
        'Melon Juice
        i = i + 1
        CookingRecipes(i, 0) = "Melon Juice"
        CookingRecipes(i, 1) = "Water,Thundermelon,Watermelon"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "40"
        'Marinara Pizza
        i = i + 1
        CookingRecipes(i, 0) = "Marinara Pizza"
        CookingRecipes(i, 1) = "Fire,Mhaura Garlic,Dried Marjoram,Holy Basil,Pizza Dough,Chalaimbille,Marinara Sauce"
        CookingRecipes(i, 2) = "HQ: Marinara Pizza +1"
        CookingRecipes(i, 3) = "40"
        'Apple Vinegar
        i = i + 1
        CookingRecipes(i, 0) = "Apple Vinegar x4"
        CookingRecipes(i, 1) = "Dark,Faerie Apple x3,Honey"
        CookingRecipes(i, 2) = "HQ1: Apple Vinegar x6,HQ2: Apple Vinegar x9,HQ3: Apple Vinegar x12"
        CookingRecipes(i, 3) = "41"
        'Salmon Rice Ball x4
        i = i + 1
        CookingRecipes(i, 0) = "Salmon Rice Ball x4"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Pamtam Kelp,Rock Salt,Smoked Salmon,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ: Naval Rice Ball"
        CookingRecipes(i, 3) = "41"
        'Salmon Roe x3
        i = i + 1
        CookingRecipes(i, 0) = "Salmon Roe x3"
        CookingRecipes(i, 1) = "Dark,Rock Salt,Salmon Eggs"
        CookingRecipes(i, 2) = "HQ1: Salmon Roe x3,HQ2: Salmon Roe x6,HQ3: Salmon Roe x9"
        CookingRecipes(i, 3) = "41"
        'Windurst Taco x6
        i = i + 1
        CookingRecipes(i, 0) = "Windurst Taco x6"
        ' An intermediate chain: every ingredient after the element here names the output of
        ' another row. "Salsa" matches "Salsa x12", "Tortilla x2" matches "Tortilla x4" once both
        ' suffixes are stripped, and "Windurst Salad" matches its own row exactly. The counts
        ' differ on each side, so the chain has to compare names only.
        CookingRecipes(i, 1) = "Fire,Salsa,Tortilla x2,Windurst Salad"
        CookingRecipes(i, 2) = "HQ1: Windurst Taco x12,HQ2: Timbre Timbers Taco x6,HQ3: Timbre Timbers Taco x12"
        CookingRecipes(i, 3) = "41"
        'Bubbling Carrion Broth
        i = i + 1
        CookingRecipes(i, 0) = "Bubbling Carrion Broth x4"
        CookingRecipes(i, 1) = "Fire,Kazham Peppers,Gelatin,Hare Meat,Rotten Meat,Distilled Water"
        CookingRecipes(i, 2) = "HQ1: Bubbling Carrion Broth x6,HQ2: Bubbling Carrion Broth x8,HQ3: Bubbling Carrion Broth x10"
        CookingRecipes(i, 3) = "41"
        'Pie Dough
        i = i + 1
        CookingRecipes(i, 0) = "Pie Dough x4"
        CookingRecipes(i, 1) = "Water,Rock Salt,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "HQ1: Pie Dough x6,HQ2: Pie Dough x9,HQ3: Pie Dough x12"
        CookingRecipes(i, 3) = "42"
        'Pizza Dough
        i = i + 1
        CookingRecipes(i, 0) = "Pizza Dough x3"
        CookingRecipes(i, 1) = "Water,Olive Oil,Rock Salt,Selbina Butter,Semolina"
        CookingRecipes(i, 2) = "HQ1: Pizza Dough x6,HQ2: Pizza Dough x9,HQ3: Pizza Dough x12"
        CookingRecipes(i, 3) = "42"
        'Antacid
        i = i + 1
        CookingRecipes(i, 0) = "Antacid"
        CookingRecipes(i, 1) = "Earth,Chamomile,Distilled Water,Dried Marjoram,Dried Mugwort,Maple Sugar"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "43 (Sub), Alchemy (93)"
        'Cherry Muffin x4
        i = i + 1
        CookingRecipes(i, 0) = "Cherry Muffin x4"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Bird Egg,Maple Sugar,San d'Orian Flour,Selbina Butter,Selbina Milk,Yagudo Cherry"
        CookingRecipes(i, 2) = "HQ: Cherry Muffin +1 x4"
        CookingRecipes(i, 3) = "43"
        'Fish Broth
        i = i + 1
        ' The same product name appears with no suffix here and with " x2", " x4" and " x12" in
        ' other rows. A search for the exact string "Fish Broth" would find only this row. A
        ' search by stripped name finds every Fish Broth variant in the table.
        CookingRecipes(i, 0) = "Fish Broth"
        CookingRecipes(i, 1) = "Water,Uskumru x2"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "43"
        'Tomato Juice
        i = i + 1
        CookingRecipes(i, 0) = "Tomato Juice"
        CookingRecipes(i, 1) = "Water,Mithran Tomato x3,Rock Salt"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "43"
        'Bavarois
        i = i + 1
        CookingRecipes(i, 0) = "Bavarois"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Maple Sugar,Gelatin,Apple Mint,Vanilla,Bird Egg,Uleguerand Milk"
        CookingRecipes(i, 2) = "HQ: Bavarois +1"
        CookingRecipes(i, 3) = "44"
        'Spaghetti
        i = i + 1
        CookingRecipes(i, 0) = "Spaghetti"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Water,Rock Salt,Semolina"
        CookingRecipes(i, 2) = "HQ1: Spaghetti x2,HQ2: Spaghetti x3,HQ3: Spaghetti x4"
        CookingRecipes(i, 3) = "44"
        'White Bread
        i = i + 1
        CookingRecipes(i, 0) = "White Bread"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Honey,Rock Salt,San d'Orian Flour,Selbina Butter"
        ' The HQ result can carry a count when the base row does not. Column 0 is "White Bread"
        ' with no suffix, while "HQ: Pain de Neige x4" parses to the name "Pain de Neige" and the
        ' count 4.
        CookingRecipes(i, 2) = "HQ: Pain de Neige x4"
        CookingRecipes(i, 3) = "44"
        'Menemen
        i = i + 1
        CookingRecipes(i, 0) = "Menemen"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Kazham Peppers,Mithran Tomato,Puk Egg x2,Rock Salt,Selbina Butter,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Menemen +1"
        CookingRecipes(i, 3) = "44"
        'Goulash
        i = i + 1
        CookingRecipes(i, 0) = "Goulash"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Mithran Tomato,Popoto,Paprika,Coeurl Meat"
        CookingRecipes(i, 2) = "HQ: Goulash +1"
        CookingRecipes(i, 3) = "45"
        'Goulash
        i = i + 1
        CookingRecipes(i, 0) = "Goulash"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Mithran Tomato,Popoto,Paprika,Lynx Meat"
        CookingRecipes(i, 2) = "HQ: Goulash +1"
        CookingRecipes(i, 3) = "45"
        'Soba Noodles
        i = i + 1
        CookingRecipes(i, 0) = "Soba Noodles"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Water,Buckwheat Flour"
        CookingRecipes(i, 2) = "HQ1: Soba Noodles x2,HQ2: Soba Noodles x3,HQ3: Soba Noodles x4"
        CookingRecipes(i, 3) = "45"
        'Sugar Rusk x2
        i = i + 1
        CookingRecipes(i, 0) = "Sugar Rusk x2"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Iron Bread,Selbina Butter,Maple Sugar,Bird Egg"
        CookingRecipes(i, 2) = "HQ: Sugar Rusk x4"
        CookingRecipes(i, 3) = "45"
        'Fish Broth x12
        i = i + 1
        CookingRecipes(i, 0) = "Fish Broth x12"
        CookingRecipes(i, 1) = "Water,Bluetail x2"
        CookingRecipes(i, 2) = "HQ1: Fish Oil Broth x4,HQ2: Fish Oil Broth x8,HQ3: Fish Oil Broth x12"
        CookingRecipes(i, 3) = "45"
        'Fish Broth x4
        i = i + 1
        CookingRecipes(i, 0) = "Fish Broth x4"
        CookingRecipes(i, 1) = "Water,Gugru Tuna"
        CookingRecipes(i, 2) = "HQ1: Fish Oil Broth x2,HQ2: Fish Oil Broth x4,HQ3: Fish Oil Broth x6"
        CookingRecipes(i, 3) = "45"
        'Fish Broth x4
        i = i + 1
        CookingRecipes(i, 0) = "Fish Broth x4"
        CookingRecipes(i, 1) = "Water,Lakerda"
        ' Only two tiers are listed here, while the Gugru Tuna row above, which makes the same
        ' "Fish Broth x4", lists three. The number of tiers is a property of each row, so even
        ' rows for the same product can split into different piece counts.
        CookingRecipes(i, 2) = "HQ1: Fish Oil Broth x2,HQ2: Fish Oil Broth x4"
        CookingRecipes(i, 3) = "45"
        'Tomato Soup
        i = i + 1
        CookingRecipes(i, 0) = "Tomato Soup"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Dried Marjoram,Tomato Juice,Two-Leaf Mandragora Bud,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Sunset Soup"
        CookingRecipes(i, 3) = "45"
        'Orange Cake
        i = i + 1
        CookingRecipes(i, 0) = "Orange Cake"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Apkallu Egg,Bird Egg,Maple Sugar,Olive Oil,San d'Orian Flour,Saruta Orange,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Silken Squeeze"
        CookingRecipes(i, 3) = "45"
        'Green Curry Bun x6
        i = i + 1
        CookingRecipes(i, 0) = "Green Curry Bun x6"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Green Curry,San d'Orian Flour,Olive Oil"
        CookingRecipes(i, 2) = "HQ1: Green Curry Bun x8,HQ2: Green Curry Bun +1 x6,HQ3: Green Curry Bun +1 x8"
        CookingRecipes(i, 3) = "46"
        'Pickled Herring x4
        i = i + 1
        CookingRecipes(i, 0) = "Pickled Herring x4"
        CookingRecipes(i, 1) = "Ice,Dried Marjoram,Nosteau Herring,Rock Salt"
        CookingRecipes(i, 2) = "HQ1: Pickled Herring x4,HQ2: Viking Herring x4"
        CookingRecipes(i, 3) = "46"
        'Vongole Rosso x2
        i = i + 1
        CookingRecipes(i, 0) = "Vongole Rosso x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Black Pepper,Kazham Peppers,Mhaura Garlic,Olive Oil,Pomodoro Sauce,Spaghetti,Vongola Clam,Wild Onion"
        CookingRecipes(i, 2) = "HQ1: Vongole Rosso x4,HQ2: Vongole Rosso +1 x2,HQ3: Vongole Rosso +1 x4"
        CookingRecipes(i, 3) = "46"
        'Cinna-cookie x33
        i = i + 1
        CookingRecipes(i, 0) = "Cinna-cookie x33"
        CookingRecipes(i, 1) = "Fire,Cinnamon,Distilled Water,Lizard Egg,Maple Sugar,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "HQ1: Coin Cookie x33,HQ2: Coin Cookie x66,HQ3: Coin Cookie x99"
        CookingRecipes(i, 3) = "47"
        'Mont Blanc
        i = i + 1
        CookingRecipes(i, 0) = "Mont Blanc"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Bird Egg,Chestnut x2,Distilled Water,Maple Sugar,San d'Orian Flour,Selbina Butter,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Golden Royale"
        CookingRecipes(i, 3) = "47"
        'Apple Pie x4
        i = i + 1
        CookingRecipes(i, 0) = "Apple Pie x4"
        CookingRecipes(i, 1) = "Fire,Cinnamon,Faerie Apple,Lizard Egg,Maple Sugar,Pie Dough"
        CookingRecipes(i, 2) = "HQ: Apple Pie +1 x4"
        CookingRecipes(i, 3) = "48"
        'Tomato Soup
        i = i + 1
        CookingRecipes(i, 0) = "Tomato Soup"
        CookingRecipes(i, 1) = "Fire,Bay Leaves,Distilled Water,Dried Marjoram,Tomato Juice,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Sunset Soup"
        CookingRecipes(i, 3) = "48"
        'Cinna-cookie x33
        i = i + 1
        CookingRecipes(i, 0) = "Cinna-cookie x33"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Cinnamon,Distilled Water,Maple Sugar,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "HQ1: Coin Cookie x33,HQ2: Coin Cookie x66,HQ3: Coin Cookie x99"
        CookingRecipes(i, 3) = "49"
        'Fish Mithkabob x6
        i = i + 1
        CookingRecipes(i, 0) = "Fish Mithkabob x6"
        CookingRecipes(i, 1) = "Fire,Bastore Sardine,Bluetail,Nebimonite,Shall Shell x2"
        CookingRecipes(i, 2) = "HQ1: Fish Mithkabob x12,HQ2: Fish Chiefkabob x6,HQ3: Fish Chiefkabob x12"
        CookingRecipes(i, 3) = "49"
        'Fish Mithkabob x6
        i = i + 1
        CookingRecipes(i, 0) = "Fish Mithkabob x6"
        CookingRecipes(i, 1) = "Fire,Ahtapot,Hamsi,Istiridye x2,Uskumru"
        CookingRecipes(i, 2) = "HQ1: Fish Mithkabob x12,HQ2: Fish Chiefkabob x6,HQ3: Fish Chiefkabob x12"
        CookingRecipes(i, 3) = "49"
        'Garlic Cracker x33
        i = i + 1
        CookingRecipes(i, 0) = "Garlic Cracker x33"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Mhaura Garlic,Rock Salt,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Garlic Cracker +1 x33,HQ2: Garlic Cracker +1 x66,HQ3: Garlic Cracker +1 x99"
        CookingRecipes(i, 3) = "49"
        'Pet Food Epsilon Biscuit x4
        i = i + 1
        CookingRecipes(i, 0) = "Pet Food Epsilon Biscuit x4"
        CookingRecipes(i, 1) = "Earth,Cockatrice Meat,Distilled Water,Lizard Egg,Rye Flour"
        CookingRecipes(i, 2) = "HQ1: Pet Food Epsilon Biscuit x6,HQ2: Pet Food Epsilon Biscuit x8,HQ3: Pet Food Epsilon Biscuit x10"
        CookingRecipes(i, 3) = "49"
        'Pet Food Epsilon Biscuit x4
        i = i + 1
        CookingRecipes(i, 0) = "Pet Food Epsilon Biscuit x4"
        CookingRecipes(i, 1) = "Earth,Distilled Water,Lizard Egg,Rye Flour,Ziz Meat"
        CookingRecipes(i, 2) = "HQ1: Pet Food Epsilon Biscuit x6,HQ2: Pet Food Epsilon Biscuit x8,HQ3: Pet Food Epsilon Biscuit x10"
        CookingRecipes(i, 3) = "49"
        'Apple Pie x4
        i = i + 1
        CookingRecipes(i, 0) = "Apple Pie x4"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Cinnamon,Faerie Apple,Maple Sugar,Pie Dough"
        CookingRecipes(i, 2) = "HQ: Apple Pie +1 x4"
        CookingRecipes(i, 3) = "50"
        'Grape Juice
        i = i + 1
        CookingRecipes(i, 0) = "Grape Juice"
        CookingRecipes(i, 1) = "Dark,San d'Orian Grape x4"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "50"
        'Margherita Pizza
        i = i + 1
        CookingRecipes(i, 0) = "Margherita Pizza"
        CookingRecipes(i, 1) = "Fire,Chalaimbille,Holy Basil,Mithran Tomato,Pizza Dough,Pomodoro Sauce"
        CookingRecipes(i, 2) = "HQ: Margherita Pizza +1"
        CookingRecipes(i, 3) = "50"
        'Crab Sushi x4
        i = i + 1
        CookingRecipes(i, 0) = "Crab Sushi x4"
        ' Raw Fish Handling is another key-item prefix. The tiers here step from "Crab Sushi x6"
        ' to "Crab Sushi +1 x2" and then "Crab Sushi +1 x4". The amount drops when the variant
        ' changes, so tier order does not imply a rising count.
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Distilled Water,Land Crab Meat,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Crab Sushi x6,HQ2: Crab Sushi +1 x2,HQ3: Crab Sushi +1 x4"
        CookingRecipes(i, 3) = "50"
        'Bretzel x33
        i = i + 1
        CookingRecipes(i, 0) = "Bretzel x33"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Lizard Egg,Rock Salt,San d'Orian Flour,Selbina Butter"
        ' Tier counts can jump by large steps. The base amount is 33, and HQ1 is "Bretzel x99",
        ' while HQ2 switches to "Salty Bretzel x33". A parser must treat each tier as an
        ' independent name-and-count pair.
        CookingRecipes(i, 2) = "HQ1: Bretzel x99,HQ2: Salty Bretzel x33,HQ3: Salty Bretzel x99"
        CookingRecipes(i, 3) = "51"
        'Sis Kebabi
        i = i + 1
        CookingRecipes(i, 0) = "Sis Kebabi"
        CookingRecipes(i, 1) = "Fire,Mhaura Garlic,Black Pepper,Rock Salt,Wild Onion,Mithran Tomato,Karakul Meat"
        CookingRecipes(i, 2) = "HQ: Sis Kebabi +1"
        CookingRecipes(i, 3) = "51"
        'Loach Slop
        i = i + 1
        CookingRecipes(i, 0) = "Loach Slop"
        ' Stewpot Mastery is the fourth key-item prefix. The tiers "HQ1: Loach Gruel,HQ2: Loach
        ' Soup" carry no counts and name items that differ from column 0, so they parse to names
        ' with empty count text.
        CookingRecipes(i, 1) = "Stewpot Mastery (Key Item),Fire,Bird Egg,Brass Loach,Burdock,Cibol,Distilled Water,Soy Stock,Two-Leaf Mandragora Bud"
        CookingRecipes(i, 2) = "HQ1: Loach Gruel,HQ2: Loach Soup"
        CookingRecipes(i, 3) = "51"
        'Orange au Lait
        i = i + 1
        CookingRecipes(i, 0) = "Orange au Lait"
        CookingRecipes(i, 1) = "Water,Honey,Saruta Orange x2,Selbina Milk"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "51"
        'Lethe Consomme
        i = i + 1
        CookingRecipes(i, 0) = "Lethe Consomme"
        CookingRecipes(i, 1) = "Water,Distilled Water,Eastern Ginger,San d'Orian Carrot,Tiger Cod"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "52"
        'Batagreen Sautee
        i = i + 1
        CookingRecipes(i, 0) = "Batagreen Sautee"
        CookingRecipes(i, 1) = "Fire,Batagreens,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Vegan Sautee"
        CookingRecipes(i, 3) = "52"
        'Crayfish Ball x12
        i = i + 1
        CookingRecipes(i, 0) = "Crayfish Ball x12"
        CookingRecipes(i, 1) = "Earth,Crayfish x3,Distilled Water,San d'Orian Flour"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "52"
        'Crayfish Ball x12
        i = i + 1
        CookingRecipes(i, 0) = "Crayfish Ball x12"
        CookingRecipes(i, 1) = "Earth,Distilled Water,Gold Lobster,San d'Orian Flour"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "52"
        'Mille Feuille
        i = i + 1
        CookingRecipes(i, 0) = "Mille Feuille"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Bird Egg,Distilled Water,Maple Sugar,Pie Dough x3,Rolanberry,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Elysian Eclair"
        CookingRecipes(i, 3) = "52"
        'Grasshopper Broth x4
        i = i + 1
        CookingRecipes(i, 0) = "Grasshopper Broth x4"
        CookingRecipes(i, 1) = "Water,Gysahl Greens,King Locust,La Theine Cabbage,Mushroom Locust,Skull Locust x2"
        CookingRecipes(i, 2) = "HQ1: Noisy Grasshopper Broth x2,HQ2: Noisy Grasshopper Broth x4,HQ3: Noisy Grasshopper Broth x6"
        CookingRecipes(i, 3) = "52"
        'Bretzel x33
        i = i + 1
        CookingRecipes(i, 0) = "Bretzel x33"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Distilled Water,Rock Salt,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "HQ1: Bretzel x99,HQ2: Salty Bretzel x33,HQ3: Salty Bretzel x99"
        CookingRecipes(i, 3) = "53"
        'Coffee Muffin x4
        i = i + 1
        CookingRecipes(i, 0) = "Coffee Muffin x4"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Bird Egg,Coffee Powder,Maple Sugar,San d'Orian Flour,Selbina Butter,Selbina Milk"
        CookingRecipes(i, 2) = "HQ1: Coffee Muffin +1 x4,HQ2: Coffee Muffin +1 x6,HQ3: Coffee Muffin +1 x8"
        CookingRecipes(i, 3) = "53"
        'Eel Kabob
        i = i + 1
        CookingRecipes(i, 0) = "Eel Kabob"
        CookingRecipes(i, 1) = "Fire,Black Eel,Olive Oil"
        CookingRecipes(i, 2) = "HQ: Broiled Eel"
        CookingRecipes(i, 3) = "53"
        'Eel Kabob
        i = i + 1
        CookingRecipes(i, 0) = "Eel Kabob"
        CookingRecipes(i, 1) = "Fire,Olive Oil,Yilanbaligi"
        CookingRecipes(i, 2) = "HQ: Broiled Eel"
        CookingRecipes(i, 3) = "53"
        'Carp Sushi
        i = i + 1
        CookingRecipes(i, 0) = "Carp Sushi"
        CookingRecipes(i, 1) = "Dark,Forest Carp,Rock Salt,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ: Yahata Sushi"
        CookingRecipes(i, 3) = "54"
        'Carp Sushi
        i = i + 1
        CookingRecipes(i, 0) = "Carp Sushi"
        CookingRecipes(i, 1) = "Dark,Moat Carp,Rock Salt,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ: Yahata Sushi"
        CookingRecipes(i, 3) = "54"
        'Cherry Bavarois
        i = i + 1
        CookingRecipes(i, 0) = "Cherry Bavarois"
        ' Cherry Bavarois appears here with Ice as the element at level 54, and again further down
        ' with Fire at level 55, with otherwise identical ingredients. The element is stored per
        ' row, so two rows for one product can call for different elements.
        CookingRecipes(i, 1) = "Patissier (Key Item),Ice,Maple Sugar,Gelatin,Yagudo Cherry,Vanilla,Bird Egg,Uleguerand Milk"
        CookingRecipes(i, 2) = "HQ: Cherry Bavarois +1"
        CookingRecipes(i, 3) = "54"
        'Icecap Rolanberry
        i = i + 1
        CookingRecipes(i, 0) = "Icecap Rolanberry"
        CookingRecipes(i, 1) = "Fire,Crawler Egg,Distilled Water,Gelatin,Maple Sugar,Rolanberry,Selbina Butter,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Snowy Rolanberry"
        CookingRecipes(i, 3) = "54"
        'Icecap Rolanberry
        i = i + 1
        CookingRecipes(i, 0) = "Icecap Rolanberry"
        ' Two rows make Icecap Rolanberry. This one adds the Patissier key item and Vanilla, and
        ' its HQ name differs from the previous row's. The HQ outcome depends on the exact
        ' ingredient row chosen, not on the product name alone.
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Crawler Egg,Distilled Water,Gelatin,Maple Sugar,Rolanberry,Selbina Butter,Selbina Milk,Vanilla"
        CookingRecipes(i, 2) = "HQ: Flurry Courante"
        CookingRecipes(i, 3) = "54"
        'Yellow Curry Bun x6
        i = i + 1
        CookingRecipes(i, 0) = "Yellow Curry Bun x6"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Yellow Curry,San d'Orian Flour,Olive Oil"
        CookingRecipes(i, 2) = "HQ1: Yellow Curry Bun x8,HQ2: Yellow Curry Bun +1 x6,HQ3: Yellow Curry Bun +1 x8"
        CookingRecipes(i, 3) = "54"
        'Beaugreen Sautee
        i = i + 1
        CookingRecipes(i, 0) = "Beaugreen Sautee"
        CookingRecipes(i, 1) = "Fire,Beaugreens,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Monastic Sautee"
        CookingRecipes(i, 3) = "55"
        'Pumpkin Cake
        i = i + 1
        CookingRecipes(i, 0) = "Pumpkin Cake"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Apkallu Egg,Bird Egg,Maple Sugar,Ogre Pumpkin,Olive Oil,San d'Orian Flour,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Silken Sash"
        CookingRecipes(i, 3) = "55"
        'Cherry Bavarois
        i = i + 1
        CookingRecipes(i, 0) = "Cherry Bavarois"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Maple Sugar,Gelatin,Yagudo Cherry,Vanilla,Bird Egg,Uleguerand Milk"
        CookingRecipes(i, 2) = "HQ: Cherry Bavarois +1"
        CookingRecipes(i, 3) = "55"
        'Shrimp Sushi
        i = i + 1
        CookingRecipes(i, 0) = "Shrimp Sushi"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Bastore Sweeper,Distilled Water,Ground Wasabi,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ: Shrimp Sushi +1"
        CookingRecipes(i, 3) = "55"
        'Egg Soup
        i = i + 1
        CookingRecipes(i, 0) = "Egg Soup"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Distilled Water,Lizard Egg,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Humpty Soup"
        CookingRecipes(i, 3) = "55"
        'Orange Tank
        i = i + 1
        CookingRecipes(i, 0) = "Orange Tank"
        CookingRecipes(i, 1) = "Earth,Brass Tank,Karakul Leather,Orange au Lait x4"
        CookingRecipes(i, 2) = "None"
        ' The other-craft level can be "?" instead of a number. Taking the text between the
        ' parentheses of "Leathercraft (?)" gives "?", on which Integer.Parse throws a
        ' FormatException, so numeric conversion of these pieces needs Integer.TryParse or a check
        ' first.
        CookingRecipes(i, 3) = "55, Leathercraft (?)"
        'Carbonara x2
        i = i + 1
        CookingRecipes(i, 0) = "Carbonara x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Black Pepper,Bird Egg,Buffalo Jerky,Mhaura Garlic,Olive Oil,Selbina Milk,Spaghetti,Stone Cheese"
        CookingRecipes(i, 2) = "HQ1: Carbonara x4,HQ2: Carbonara +1 x2,HQ3: Carbonara +1 x4"
        CookingRecipes(i, 3) = "56"
        'Mulsum
        i = i + 1
        CookingRecipes(i, 0) = "Mulsum"
        CookingRecipes(i, 1) = "Ice,Distilled Water,Grape Juice,Honey"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "56"
        'Zaru Soba x2
        i = i + 1
        CookingRecipes(i, 0) = "Zaru Soba x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Pamtam Kelp,Fish Stock,Soba Noodles,Distilled Water,Ground Wasabi,Cibol,Puk Egg"
        CookingRecipes(i, 2) = "HQ1: Zaru Soba x4,HQ2: Zaru Soba +1 x2"
        CookingRecipes(i, 3) = "56"
        'Pamama Tart
        i = i + 1
        CookingRecipes(i, 0) = "Pamama Tart"
        ' The ingredient "Bubble Chocolate x2" refers to a product stored as "Bubble Chocolate
        ' x12". After stripping, both sides read "Bubble Chocolate", with 2 needed here and 12
        ' made per craft in the other row. Dividing 2 by 12 shows that one craft of that row
        ' covers this ingredient six times over.
        CookingRecipes(i, 1) = "Fire,Bird Egg,Bubble Chocolate x2,Distilled Water,Maple Sugar,Pamamas,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Opo-opo Tart"
        CookingRecipes(i, 3) = "56"
        'Pot-au-feu x2
        i = i + 1
        CookingRecipes(i, 0) = "Pot-au-feu x2"
        CookingRecipes(i, 1) = "Fire,Popoto,Giant Femur,Hare Meat,Frost Turnip,San d'Orian Carrot"
        CookingRecipes(i, 2) = "HQ1: Pot-au-feu x4,HQ2: Pot-au-feu +1 x2,HQ3: Pot-au-feu +1 x4"
        CookingRecipes(i, 3) = "56"
        'Coffee Macaron
        i = i + 1
        CookingRecipes(i, 0) = "Coffee Macaron"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Lizard Egg,Maple Sugar,Coffee Beans,Almond"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "56"
        'Chai
        i = i + 1
        CookingRecipes(i, 0) = "Chai"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Imperial Tea Leaves,Maple Sugar"
        CookingRecipes(i, 2) = "HQ: Chai +1"
        CookingRecipes(i, 3) = "57"
        'Egg Soup
        i = i + 1
        CookingRecipes(i, 0) = "Egg Soup"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Black Pepper,Distilled Water,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Humpty Soup"
        CookingRecipes(i, 3) = "57"
        'Bataquiche x6
        i = i + 1
        CookingRecipes(i, 0) = "Bataquiche x6"
        ' "Batagreen Sautee" is the output of the row with that exact name, which has no suffix,
        ' and "Pie Dough" matches "Pie Dough x4" once stripped. A recursive ingredient lookup
        ' works only when both sides are compared after stripping, since some names carry suffixes
        ' and some do not.
        CookingRecipes(i, 1) = "Fire,Batagreen Sautee,Bird Egg,Black Pepper,Danceshroom,Pie Dough,Rock Salt,Selbina Milk,Stone Cheese"
        CookingRecipes(i, 2) = "HQ1: Bataquiche x12,HQ2: Bataquiche +1 x6,HQ3: Bataquiche +1 x12"
        CookingRecipes(i, 3) = "58"
        'Ginger Cookie x33
        i = i + 1
        CookingRecipes(i, 0) = "Ginger Cookie x33"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Ginger,Lizard Egg,Maple Sugar,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "HQ1: Wizard Cookie x33,HQ2: Wizard Cookie x66,HQ3: Wizard Cookie x99"
        CookingRecipes(i, 3) = "58"
        'Tentacle Sushi
        i = i + 1
        CookingRecipes(i, 0) = "Tentacle Sushi"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Cone Calamary,Distilled Water,Ginger,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Tentacle Sushi x2,HQ2: Tentacle Sushi +1,HQ3: Tentacle Sushi +1 x2"
        ' A tier can name a variant without giving a count. "HQ2: Tentacle Sushi +1" ends in "+1"
        ' and has no " x", while HQ3 is "Tentacle Sushi +1 x2". Searching for " x" finds nothing
        ' in the middle piece, and the whole text after ": " is its name.
        CookingRecipes(i, 3) = "58"
        'Tentacle Sushi
        i = i + 1
        CookingRecipes(i, 0) = "Tentacle Sushi"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Distilled Water,Ginger,Kalamar,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Tentacle Sushi x2,HQ2: Tentacle Sushi +1,HQ3: Tentacle Sushi +1 x2"
        CookingRecipes(i, 3) = "58"
        'Ic Pilav
        i = i + 1
        CookingRecipes(i, 0) = "Ic Pilav"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Buburimu Grape,Distilled Water,Imperial Rice,Pine Nuts,Rock Salt,Selbina Butter,Ziz Meat"
        CookingRecipes(i, 2) = "HQ: Ic Pilav +1"
        CookingRecipes(i, 3) = "58"
        'Dried Mugwort
        i = i + 1
        CookingRecipes(i, 0) = "Dried Mugwort"
        CookingRecipes(i, 1) = "Fire,Fresh Mugwort x8"
        CookingRecipes(i, 2) = "HQ1: Dried Mugwort x2,HQ2: Dried Mugwort x4,HQ3: Dried Mugwort x6" 'There sure are a lot of HQs for Alchemy Sub-recipes
        ' The other craft's level, 40, is lower than the main level, 59, the reverse of the
        ' Sairui-Ran row, so no ordering holds between the two numbers. The HQ tier counts here
        ' rise 2, 4 and 6 from a base with no suffix.
        CookingRecipes(i, 3) = "59, Alchemy (40)"
        'Goblin Mushpot
        i = i + 1
        CookingRecipes(i, 0) = "Goblin Mushpot"
        CookingRecipes(i, 1) = "Fire,Danceshroom,Deathball,Distilled Water,Kazham Peppers,Rock Salt,Scream Fungus,Sleepshroom,Sobbing Fungus"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "59"
        'Pet Food Zeta Biscuit x4
        i = i + 1
        CookingRecipes(i, 0) = "Pet Food Zeta Biscuit x4"
        CookingRecipes(i, 1) = "Earth,Coeurl Meat,Distilled Water,Lizard Egg,San d'Orian Flour"
        CookingRecipes(i, 2) = "HQ1: Pet Food Zeta Biscuit x6,HQ2: Pet Food Zeta Biscuit x8,HQ3: Pet Food Zeta Biscuit x10"
        CookingRecipes(i, 3) = "59"
        'Spicy Cracker x33
        i = i + 1
        CookingRecipes(i, 0) = "Spicy Cracker x33"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Kazham Peppers,Rock Salt,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Red Hot Cracker x33,HQ2: Red Hot Cracker x66,HQ3: Red Hot Cracker x99"
        CookingRecipes(i, 3) = "59"
        'Ginger Cookie x33
        i = i + 1
        CookingRecipes(i, 0) = "Ginger Cookie x33"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Distilled Water,Ginger,Maple Sugar,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "HQ1: Wizard Cookie x33,HQ2: Wizard Cookie x66,HQ3: Wizard Cookie x99"
        CookingRecipes(i, 3) = "60"
        'Green Quiche x6
        i = i + 1
        CookingRecipes(i, 0) = "Green Quiche x6"
        CookingRecipes(i, 1) = "Fire,Beaugreen Sautee,Bird Egg,Danceshroom,Pie Dough,Rock Salt,Selbina Butter,Stone Cheese"
        ' The tiers mix a count step with a name change: HQ1 keeps "Green Quiche" in amount 12,
        ' while HQ2 and HQ3 become "Emerald Quiche" in amounts 6 and 12. The ingredient "Beaugreen
        ' Sautee" resolves to the row of that exact name at level 55.
        CookingRecipes(i, 2) = "HQ1: Green Quiche x12,HQ2: Emerald Quiche x6,HQ3: Emerald Quiche x12"
        CookingRecipes(i, 3) = "60"
        'Ham and Cheese Crepe
        i = i + 1
        CookingRecipes(i, 0) = "Ham and Cheese Crepe"
        CookingRecipes(i, 1) = "Fire,Bird Egg,San d'Orian Flour,Uleguerand Milk,Chalaimbille,Sausage,Mithran Tomato,Mhaura Garlic"
        CookingRecipes(i, 2) = "HQ: Crepe Paysanne"
        CookingRecipes(i, 3) = "60"
        'Pepperoni Pizza
        i = i + 1
        CookingRecipes(i, 0) = "Pepperoni Pizza"
        CookingRecipes(i, 1) = "Fire,Agaricus,Chalaimbille,Misareaux Parsley,Pizza Dough,Pomodoro Sauce"
        CookingRecipes(i, 2) = "HQ: Pepperoni Pizza +1"
        CookingRecipes(i, 3) = "60"
        'Yagudo Drink
        i = i + 1
        CookingRecipes(i, 0) = "Yagudo Drink"
        CookingRecipes(i, 1) = "Dark,Buburimu Grape x3,Yagudo Cherry"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "60"
        'Goblin Bread x4
        i = i + 1
        CookingRecipes(i, 0) = "Goblin Bread x4"
        CookingRecipes(i, 1) = "Fire,Bone Chip,Crawler Egg,Distilled Water,Horo Flour,Poison Flour,Puffball,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Hobgoblin Bread x4"
        CookingRecipes(i, 3) = "61"
        'Seafood Stewpot
        i = i + 1
        CookingRecipes(i, 0) = "Seafood Stewpot"
        CookingRecipes(i, 1) = "Stewpot Mastery (Key Item),Fire,Bastore Bream,Cibol,Cotton Tofu,Danceshroom,Distilled Water,Fish Stock,Gold Lobster,Napa"
        CookingRecipes(i, 2) = "HQ1: Prime Seafood Stewpot,HQ2: Prized Seafood Stewpot"
        CookingRecipes(i, 3) = "61"
        'Stone Cheese x4
        i = i + 1
        CookingRecipes(i, 0) = "Stone Cheese x4"
        CookingRecipes(i, 1) = "Dark,Rock Salt,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Rock Cheese x4"
        CookingRecipes(i, 3) = "61"
        'Marinara Sauce
        i = i + 1
        CookingRecipes(i, 0) = "Marinara Sauce"
        CookingRecipes(i, 1) = "Water,Kazham Peppers,Black Pepper,Olive Oil,Rock Salt,Mithran Tomato,Anchovy"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "61"
        'Apple au Lait
        i = i + 1
        CookingRecipes(i, 0) = "Apple au Lait"
        CookingRecipes(i, 1) = "Water,Faerie Apple x2,Honey,Selbina Milk"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "62"
        'Melon Pie x4
        i = i + 1
        CookingRecipes(i, 0) = "Melon Pie x4"
        CookingRecipes(i, 1) = "Fire,Cinnamon,Lizard Egg,Maple Sugar,Pie Dough,Thundermelon"
        CookingRecipes(i, 2) = "HQ: Melon Pie +1 x4"
        CookingRecipes(i, 3) = "62"
        'Snoll Gelato x4
        i = i + 1
        CookingRecipes(i, 0) = "Snoll Gelato x4"
        CookingRecipes(i, 1) = "Ice,Bird Egg,Maple Sugar,Olive Oil,San d'Orian Flour,Selbina Butter,Selbina Milk,Snoll Arm"
        CookingRecipes(i, 2) = "HQ1: Sub-Zero Gelato x4,HQ2: Sub-Zero Gelato x6,HQ3: Sub-Zero Gelato x8"
        CookingRecipes(i, 3) = "62, Alchemy (11)"
        'Snoll Gelato x4
        i = i + 1
        CookingRecipes(i, 0) = "Snoll Gelato x4"
        CookingRecipes(i, 1) = "Patissier (Key Item),Ice,Bird Egg,Maple Sugar,Olive Oil,San d'Orian Flour,Selbina Butter,Selbina Milk,Snoll Arm,Vanilla"
        ' The second Snoll Gelato row repeats the level text "62, Alchemy (11)" but adds Patissier
        ' and Vanilla and names a different HQ item, "Seraph's Kiss". The apostrophe sits inside a
        ' double-quoted Visual Basic string, so it needs no escaping; only a double quote would.
        CookingRecipes(i, 2) = "HQ1: Seraph's Kiss x4,HQ2: Seraph's Kiss x6,HQ3: Seraph's Kiss x8"
        CookingRecipes(i, 3) = "62, Alchemy (11)"
        'Blood Broth x4
        i = i + 1
        CookingRecipes(i, 0) = "Blood Broth x4"
        ' Blood Broth x4 is made here from Fiend Blood at level 63, and again further down from
        ' Beast Blood at level 73, with the other four ingredients the same. Both rows list
        ' identical HQ tiers, so the level is the only other field that tells them apart.
        CookingRecipes(i, 1) = "Water,Fiend Blood,Beastman Blood,Bird Blood,Leech Saliva,Lizard Blood"
        CookingRecipes(i, 2) = "HQ1: Clear Blood Broth x2,HQ2: Clear Blood Broth x4,HQ3: Clear Blood Broth x6"
        CookingRecipes(i, 3) = "63"
        'Lethe Potage
        i = i + 1
        CookingRecipes(i, 0) = "Lethe Potage"
        CookingRecipes(i, 1) = "Water,Bastore Bream,Distilled Water,Eastern Ginger,Popoto"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "63"
        'Mole Broth x4
        i = i + 1
        CookingRecipes(i, 0) = "Mole Broth x4"
        CookingRecipes(i, 1) = "Water,Helmet Mole,Little Worm,Loam,Shell Bug,Snapping Mole x2"
        CookingRecipes(i, 2) = "HQ1: Lively Mole Broth x2,HQ2: Lively Mole Broth x4,HQ3: Lively Mole Broth x6"
        CookingRecipes(i, 3) = "63"
        'Salmon Sushi x4
        i = i + 1
        CookingRecipes(i, 0) = "Salmon Sushi x4"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Cheval Salmon,Distilled Water,Ground Wasabi,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Salmon Sushi x6,HQ2: Salmon Sushi +1 x2,HQ3: Salmon Sushi +1 x4"
        CookingRecipes(i, 3) = "63"
        'Balik Sis
        i = i + 1
        CookingRecipes(i, 0) = "Balik Sis"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Kazham Peppers,Kilicbaligi,Mhaura Garlic,Mithran Tomato,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Balik Sis +1"
        CookingRecipes(i, 3) = "63"
        'Sausage x12
        i = i + 1
        CookingRecipes(i, 0) = "Sausage x12"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Giant Sheep Meat,Maple Log,Rock Salt,Sage"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "63, Woodworking (7)"
        'Black Curry Bun x6
        i = i + 1
        CookingRecipes(i, 0) = "Black Curry Bun x6"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Black Curry,San d'Orian Flour,Olive Oil"
        CookingRecipes(i, 2) = "HQ1: Black Curry Bun x8,HQ2: Black Curry Bun +1 x6,HQ3: Black Curry Bun +1 x8"
        CookingRecipes(i, 3) = "64"
        'Blackened Frog
        i = i + 1
        CookingRecipes(i, 0) = "Blackened Frog"
        CookingRecipes(i, 1) = "Fire,Copper Frog,Dried Marjoram,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Frog Flambe"
        CookingRecipes(i, 3) = "64"
        'Melon Pie x4
        i = i + 1
        CookingRecipes(i, 0) = "Melon Pie x4"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Cinnamon,Maple Sugar,Pie Dough,Thundermelon"
        CookingRecipes(i, 2) = "HQ: Melon Pie +1 x4"
        CookingRecipes(i, 3) = "64"
        'Octopus Sushi x4
        i = i + 1
        CookingRecipes(i, 0) = "Octopus Sushi x4"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Distilled Water,Gigant Octopus,Ground Wasabi,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Octopus Sushi x6,HQ2: Octopus Sushi +1 x2,HQ3: Octopus Sushi +1 x4"
        CookingRecipes(i, 3) = "64"
        'Bison Steak
        i = i + 1
        CookingRecipes(i, 0) = "Bison Steak"
        CookingRecipes(i, 1) = "Fire,Bay Leaves,Black Pepper,Buffalo Meat,Olive Oil,Rarab Tail,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Marbled Steak"
        CookingRecipes(i, 3) = "65"
        'Irmik Helvasi
        i = i + 1
        CookingRecipes(i, 0) = "Irmik Helvasi"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Pine Nuts,Selbina Butter,Selbina Milk,Semolina,White Honey x3"
        CookingRecipes(i, 2) = "HQ: Irmik Helvasi +1"
        CookingRecipes(i, 3) = "65"
        'Konigskuchen
        i = i + 1
        CookingRecipes(i, 0) = "Konigskuchen"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Distilled Water,Maple Sugar,Pie Dough,San d'Orian Flour,San d'Orian Grape,Selbina Milk,Yagudo Cherry"
        CookingRecipes(i, 2) = "HQ: Uberkuchen"
        CookingRecipes(i, 3) = "65"
        'Ratatouille
        i = i + 1
        CookingRecipes(i, 0) = "Ratatouille"
        CookingRecipes(i, 1) = "Fire,Mhaura Garlic,Bay Leaves,Olive Oil,Wild Onion,Eggplant,Mithran Tomato,Zucchini,Paprika"
        CookingRecipes(i, 2) = "HQ: Ratatouille +1"
        CookingRecipes(i, 3) = "65"
        'Pumpkin Soup
        i = i + 1
        CookingRecipes(i, 0) = "Pumpkin Soup"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Ogre Pumpkin,Rock Salt,Sage,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Jack-o'-Soup"
        CookingRecipes(i, 3) = "65"
        'Apple Tank
        i = i + 1
        CookingRecipes(i, 0) = "Apple Tank"
        ' "Apple au Lait x4" names the output of the Apple au Lait row, which makes one per craft
        ' because it has no suffix, so this recipe needs four crafts of that row at level 62
        ' before it can be made at level 66. The other-craft level here is "?".
        CookingRecipes(i, 1) = "Earth,Apple au Lait x4,Brass Tank,Karakul Leather"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "66, Leathercraft (?)"
        'Colored Egg
        i = i + 1
        CookingRecipes(i, 0) = "Colored Egg"
        CookingRecipes(i, 1) = "Fire,Distilled Water,La Theine Cabbage,Lizard Egg,San d'Orian Carrot"
        CookingRecipes(i, 2) = "HQ: Party Egg"
        CookingRecipes(i, 3) = "66"
        'Nero di Seppia x2
        i = i + 1
        CookingRecipes(i, 0) = "Nero di Seppia x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Black Pepper,Cone Calamary,Holy Basil,Mhaura Garlic,Mithran Tomato,Olive Oil,Spaghetti,Wild Onion"
        CookingRecipes(i, 2) = "HQ1: Nero di Seppia x4,HQ2: Nero di Seppia +1 x2,HQ3: Nero di Seppia +1 x4"
        CookingRecipes(i, 3) = "66"
        'Nero di Seppia x2
        i = i + 1
        CookingRecipes(i, 0) = "Nero di Seppia x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Black Pepper,Holy Basil,Kalamar,Mhaura Garlic,Mithran Tomato,Olive Oil,Spaghetti,Wild Onion"
        CookingRecipes(i, 2) = "HQ1: Nero di Seppia x4,HQ2: Nero di Seppia +1 x2,HQ3: Nero di Seppia +1 x4"
        CookingRecipes(i, 3) = "66"
        'Sausage Roll x4
        i = i + 1
        CookingRecipes(i, 0) = "Sausage Roll x4"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Honey,Rock Salt,San d'Orian Flour,Sausage,Selbina Butter"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "66"
        'Antica Broth x4
        i = i + 1
        CookingRecipes(i, 0) = "Antica Broth x4"
        CookingRecipes(i, 1) = "Water,Antican Acid x2,Antican Pauldron,Antican Robe,Gelatin"
        CookingRecipes(i, 2) = "HQ1: Fragrant Antica Broth x2,HQ2: Fragrant Antica Broth x4,HQ3: Fragrant Antica Broth x8"
        CookingRecipes(i, 3) = "67"
        'Ikra Gunkan
        i = i + 1
        CookingRecipes(i, 0) = "Ikra Gunkan"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Distilled Water,Pamtam Kelp,Rice Vinegar,Salmon Roe,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Ikra Gunkan x2,HQ2: Ikra Gunkan +1"
        CookingRecipes(i, 3) = "67"
        'Raisin Bread
        i = i + 1
        CookingRecipes(i, 0) = "Raisin Bread"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Maple Sugar,Rock Salt,San d'Orian Flour,San d'Orian Grape,Selbina Butter"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "67"
        'Colored Egg
        i = i + 1
        CookingRecipes(i, 0) = "Colored Egg"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Distilled Water,La Theine Cabbage,San d'Orian Carrot"
        CookingRecipes(i, 2) = "HQ: Party Egg"
        CookingRecipes(i, 3) = "68"
        'Herb Quus
        i = i + 1
        CookingRecipes(i, 0) = "Herb Quus"
        CookingRecipes(i, 1) = "Fire,Bay Leaves,Black Pepper,Dried Marjoram,Quus x3,Rock Salt,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Medicinal Quus"
        CookingRecipes(i, 3) = "68"
        'Imperial Coffee
        i = i + 1
        CookingRecipes(i, 0) = "Imperial Coffee"
        CookingRecipes(i, 1) = "Fire,Coffee Powder,Distilled Water,Maple Sugar"
        CookingRecipes(i, 2) = "HQ: Imperial Coffee +1"
        CookingRecipes(i, 3) = "68"
        'Shrimp Cracker x33
        i = i + 1
        CookingRecipes(i, 0) = "Shrimp Cracker x33"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Gold Lobster,Rock Salt,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Shrimp Cracker +1 x33,HQ2: Shrimp Cracker +1 x66,HQ3: Shrimp Cracker +1 x99"
        CookingRecipes(i, 3) = "68"
        'Shrimp Cracker x33
        i = i + 1
        CookingRecipes(i, 0) = "Shrimp Cracker x33"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Istakoz,Rock Salt,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Shrimp Cracker +1 x33,HQ2: Shrimp Cracker +1 x66,HQ3: Shrimp Cracker +1 x99"
        CookingRecipes(i, 3) = "68"
        'Anchovy Pizza
        i = i + 1
        CookingRecipes(i, 0) = "Anchovy Pizza"
        CookingRecipes(i, 1) = "Fire,Anchovy,Chalaimbille,Dried Marjoram,Holy Basil,Pizza Dough,Pomodoro Sauce"
        CookingRecipes(i, 2) = "HQ: Anchovy Pizza +1"
        CookingRecipes(i, 3) = "68"
        'Adamantoise Soup
        i = i + 1
        CookingRecipes(i, 0) = "Adamantoise Soup"
        CookingRecipes(i, 1) = "Dark,Chicken Bone,Diatryma Meat,Distilled Water,Fiend Blood,Rock Salt,San d'Orian Flour,Tavnazian Ram Meat,Wild Onion"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "69"
        'Gateau aux Fraises
        i = i + 1
        CookingRecipes(i, 0) = "Gateau aux Fraises"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Bird Egg,Distilled Water,Maple Sugar,Rolanberry x2,San d'Orian Flour,Selbina Butter,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Midwinter Dream"
        CookingRecipes(i, 3) = "69"
        'Mutton Tortilla
        i = i + 1
        CookingRecipes(i, 0) = "Mutton Tortilla"
        ' Three ingredients here are outputs of other rows: "Stone Cheese" matches "Stone Cheese
        ' x4", "Tomato Juice" matches its own row, and "Tortilla" matches "Tortilla x4". Each
        ' lookup works only after both sides have been stripped of their suffixes.
        CookingRecipes(i, 1) = "Fire,Giant Sheep Meat,Kazham Peppers,La Theine Cabbage,Mithran Tomato,Stone Cheese,Tomato Juice,Tortilla"
        CookingRecipes(i, 2) = "HQ: Mutton Enchilada"
        CookingRecipes(i, 3) = "69"
        'Dhalmel Stew
        i = i + 1
        CookingRecipes(i, 0) = "Dhalmel Stew"
        CookingRecipes(i, 1) = "Fire,Cinnamon,Dhalmel Meat,Distilled Water,Mithran Tomato,Popoto,Rock Salt,San d'Orian Flour,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Wild Stew"
        CookingRecipes(i, 3) = "70"
        'San d'Orian Tea
        i = i + 1
        CookingRecipes(i, 0) = "San d'Orian Tea"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Maple Sugar,Sage,Selbina Milk,Windurstian Tea Leaves"
        CookingRecipes(i, 2) = "HQ: Royal Tea"
        CookingRecipes(i, 3) = "70"
        'Squid Sushi x6
        i = i + 1
        CookingRecipes(i, 0) = "Squid Sushi x6"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Distilled Water,Gigant Squid,Ground Wasabi,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Squid Sushi +1 x6,HQ2: Squid Sushi +1 x8,HQ3: Squid Sushi +1 x10"
        CookingRecipes(i, 3) = "70"
        'Crab Stewpot
        i = i + 1
        CookingRecipes(i, 0) = "Crab Stewpot"
        CookingRecipes(i, 1) = "Stewpot Mastery (Key Item),Fire,Cibol,Coral Fungus,Cotton Tofu,Distilled Water,Fish Stock,Land Crab Meat,Shungiku,Woozyshroom"
        CookingRecipes(i, 2) = "HQ1: Prime Crab Stewpot,HQ2: Prized Crab Stewpot"
        CookingRecipes(i, 3) = "71"
        'Eyeball Soup
        i = i + 1
        CookingRecipes(i, 0) = "Eyeball Soup"
        CookingRecipes(i, 1) = "Fire,Apple Vinegar,Beastman Blood,Distilled Water,Frost Turnip,Gelatin,Hecteyes Eye x3"
        CookingRecipes(i, 2) = "HQ: Optical Soup"
        CookingRecipes(i, 3) = "71"
        'Red Curry Bun x6
        i = i + 1
        CookingRecipes(i, 0) = "Red Curry Bun x6"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Red Curry,San d'Orian Flour,Olive Oil"
        CookingRecipes(i, 2) = "HQ1: Red Curry Bun x8,HQ2: Red Curry Bun +1 x6,HQ3: Red Curry Bun +1 x8"
        CookingRecipes(i, 3) = "71"
        'Turtle Soup
        i = i + 1
        CookingRecipes(i, 0) = "Turtle Soup"
        CookingRecipes(i, 1) = "Fire,Acorn,Chicken Bone,Danceshroom,Distilled Water,Ginger,Red Terrapin,Rock Salt,San d'Orian Carrot"
        CookingRecipes(i, 2) = "HQ: Stamina Soup"
        CookingRecipes(i, 3) = "71"
        'Marinara x2
        i = i + 1
        CookingRecipes(i, 0) = "Marinara x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Bastore Sweeper,Jacknife,Kalamar,Mhaura Garlic,Olive Oil,Pomodoro Sauce,Rock Salt,Spaghetti"
        CookingRecipes(i, 2) = "HQ1: Marinara x4,HQ2: Marinara +1 x2,HQ3: Marinara +1 x4"
        CookingRecipes(i, 3) = "71"
        'Boiled Cockatrice
        i = i + 1
        CookingRecipes(i, 0) = "Boiled Cockatrice"
        CookingRecipes(i, 1) = "Fire,Cockatrice Meat,Coral Fungus,Distilled Water,Ginger,Mhaura Garlic,Mithran Tomato,Rock Salt,San d'Orian Carrot"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "72"
        'Bream Sushi x4
        i = i + 1
        CookingRecipes(i, 0) = "Bream Sushi x4"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Bastore Bream,Distilled Water,Ground Wasabi,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Bream Sushi x6,HQ2: Bream Sushi +1 x2,HQ3: Bream Sushi +1 x4"
        CookingRecipes(i, 3) = "72"
        'Bream Sushi x4
        i = i + 1
        CookingRecipes(i, 0) = "Bream Sushi x4"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Distilled Water,Ground Wasabi,Mercanbaligi,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Bream Sushi x6,HQ2: Bream Sushi +1 x2,HQ3: Bream Sushi +1 x4"
        CookingRecipes(i, 3) = "72"
        'Pear au Lait
        i = i + 1
        CookingRecipes(i, 0) = "Pear au Lait"
        CookingRecipes(i, 1) = "Water,Derfland Pear x2,Honey,Selbina Milk"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "72"
        'Blood Broth x4
        i = i + 1
        CookingRecipes(i, 0) = "Blood Broth x4"
        CookingRecipes(i, 1) = "Water,Beast Blood,Beastman Blood,Bird Blood,Leech Saliva,Lizard Blood"
        CookingRecipes(i, 2) = "HQ1: Clear Blood Broth x2,HQ2: Clear Blood Broth x4,HQ3: Clear Blood Broth x6"
        CookingRecipes(i, 3) = "73"
        'Chalaimbille x4
        i = i + 1
        CookingRecipes(i, 0) = "Chalaimbille x4"
        CookingRecipes(i, 1) = "Dark,Carbon Dioxide,Rock Salt,Uleguerand Milk x2"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "73"
        'Salmon Meuniere
        i = i + 1
        CookingRecipes(i, 0) = "Salmon Meuniere"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Cheval Salmon,Olive Oil,Rock Salt,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Salmon Meuniere +1"
        CookingRecipes(i, 3) = "73"
        'Fish & Chips
        i = i + 1
        CookingRecipes(i, 0) = "Fish & Chips"
        CookingRecipes(i, 1) = "Fire,Apple Vinegar,Bird Egg,Blindfish,Movalpolos Water,Olive Oil,Popoto,San d'Orian Flour"
        CookingRecipes(i, 2) = "HQ: Friture Misareaux"
        CookingRecipes(i, 3) = "74"
        'Fish & Chips
        i = i + 1
        CookingRecipes(i, 0) = "Fish & Chips"
        CookingRecipes(i, 1) = "Fire,Apple Vinegar,Bird Egg,Movalpolos Water,Olive Oil,Popoto,San d'Orian Flour,Tiger Cod x2"
        CookingRecipes(i, 2) = "HQ: Friture Misareaux"
        CookingRecipes(i, 3) = "74"
        'Mushroom Risotto
        i = i + 1
        CookingRecipes(i, 0) = "Mushroom Risotto"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Danceshroom,Distilled Water,Mhaura Garlic,Olive Oil,Puffball,Selbina Butter,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ: Witch Risotto"
        CookingRecipes(i, 3) = "74"
        'Kohlrouladen
        i = i + 1
        CookingRecipes(i, 0) = "Kohlrouladen"
        CookingRecipes(i, 1) = "Fire,San d'Orian Flour,Black Pepper,Rock Salt,La Theine Cabbage,Selbina Milk,Ruszor Meat"
        CookingRecipes(i, 2) = "HQ: Kohlrouladen +1"
        CookingRecipes(i, 3) = "74"
        'Celerity Salad
        i = i + 1
        CookingRecipes(i, 0) = "Celerity Salad"
        CookingRecipes(i, 1) = "Wind,Blue Peas,Cupid Worm,Gausebit Grass,Istiridye,King Truffle,La Theine Cabbage,La Theine Millet,Vomp Carrot"
        CookingRecipes(i, 2) = "HQ: Tornado Salad"
        CookingRecipes(i, 3) = "75"
        'Celerity Salad
        i = i + 1
        CookingRecipes(i, 0) = "Celerity Salad"
        ' Celerity Salad comes in two rows that differ only in Istiridye versus Shall Shell, and
        ' the differing item sits at a different position in each list. Comparing the two lists as
        ' sets shows exactly one item unique to each row.
        CookingRecipes(i, 1) = "Wind,Blue Peas,Cupid Worm,Gausebit Grass,King Truffle,La Theine Cabbage,La Theine Millet,Shall Shell,Vomp Carrot"
        CookingRecipes(i, 2) = "HQ: Tornado Salad"
        CookingRecipes(i, 3) = "75"
        'Dhalmel Pie x4
        i = i + 1
        CookingRecipes(i, 0) = "Dhalmel Pie x4"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Coral Fungus,Dhalmel Meat,Pie Dough,Rock Salt,San d'Orian Carrot,Selbina Butter,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Dhalmel Pie +1 x4"
        CookingRecipes(i, 3) = "75"
        'Yogurt Cake
        i = i + 1
        CookingRecipes(i, 0) = "Yogurt Cake"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Apkallu Egg,Bird Egg,Kitron,Maple Sugar,Olive Oil,San d'Orian Flour,Selbina Milk,Yogurt"
        CookingRecipes(i, 2) = "HQ: Silken Smile"
        CookingRecipes(i, 3) = "75"
        'Patlican Salata
        i = i + 1
        CookingRecipes(i, 0) = "Patlican Salata"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Eggplant x2,Mhaura Garlic,Olive Oil,Rock Salt,Selbina Butter,Yogurt"
        CookingRecipes(i, 2) = "HQ: Patlican Salata +1"
        CookingRecipes(i, 3) = "75"
        'Kitron Macaron x2
        i = i + 1
        CookingRecipes(i, 0) = "Kitron Macaron x2"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Maple Sugar,Lizard Egg,Almond,Kitron"
        CookingRecipes(i, 2) = "HQ1: Kitron Macaron x4,HQ2: Kitron Macaron x6,HQ3: Kitron Macaron x8"
        CookingRecipes(i, 3) = "75"
        'Green Curry
        i = i + 1
        CookingRecipes(i, 0) = "Green Curry"
        CookingRecipes(i, 1) = "Fire,Bay Leaves,Beaugreens,Blue Peas,Crayfish,Curry Powder,Distilled Water,Holy Basil"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "76"
        'Pear Tank
        i = i + 1
        CookingRecipes(i, 0) = "Pear Tank"
        CookingRecipes(i, 1) = "Earth,Brass Tank,Karakul Leather,Pear au Lait x4"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "76, Leathercraft (?)"
        'Rarab Meatball
        i = i + 1
        CookingRecipes(i, 0) = "Rarab Meatball"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Black Pepper,Distilled Water,Hare Meat,Mhaura Garlic,Rock Salt,San d'Orian Flour,Stone Cheese"
        CookingRecipes(i, 2) = "HQ: Bunny Ball"
        CookingRecipes(i, 3) = "76"
        'Tonno Rosso x2
        i = i + 1
        CookingRecipes(i, 0) = "Tonno Rosso x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Gugru Tuna,Holy Basil,Mhaura Garlic,Olive Oil,Pomodoro Sauce,Rock Salt,Spaghetti,Wild Onion"
        CookingRecipes(i, 2) = "HQ1: Tonno Rosso x4,HQ2: Tonno Rosso +1 x2,HQ3: Tonno Rosso +1 x4"
        CookingRecipes(i, 3) = "76"
        'Tonno Rosso x2
        i = i + 1
        CookingRecipes(i, 0) = "Tonno Rosso x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Lakerda,Holy Basil,Mhaura Garlic,Olive Oil,Pomodoro Sauce,Rock Salt,Spaghetti,Wild Onion"
        CookingRecipes(i, 2) = "HQ1: Tonno Rosso x4,HQ2: Tonno Rosso +1 x2,HQ3: Tonno Rosso +1 x4"
        CookingRecipes(i, 3) = "76"
        'Navarin
        i = i + 1
        CookingRecipes(i, 0) = "Navarin"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Distilled Water,Giant Sheep Meat,Mithran Tomato,Olive Oil,Popoto,Rock Salt,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Tender Navarin"
        CookingRecipes(i, 3) = "77"
        'Sopa Pez Blanco
        i = i + 1
        CookingRecipes(i, 0) = "Sopa Pez Blanco"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Black Sole,Distilled Water,Popoto,Rock Salt,San d'Orian Carrot,Selbina Milk,Wild Onion"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "77"
        'Sopa Pez Blanco
        i = i + 1
        CookingRecipes(i, 0) = "Sopa Pez Blanco"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Dil,Distilled Water,Popoto,Rock Salt,San d'Orian Carrot,Selbina Milk,Wild Onion"
        CookingRecipes(i, 2) = "None"
        ' Sopa Pez Blanco pairs Black Sole with Dil, and the same pair recurs in the Sole Sushi
        ' and Flounder Meuniere rows. Together with Bastore Bream and Mercanbaligi in the
        ' Whitefish Stew and Bream Sushi rows, these pairs follow one pattern: two rows, one
        ' differing ingredient, the same level and the same HQ text.
        CookingRecipes(i, 3) = "77"
        'Tuna Sushi x4
        i = i + 1
        CookingRecipes(i, 0) = "Tuna Sushi x4"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Distilled Water,Ground Wasabi,Gugru Tuna,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Tuna Sushi x6,HQ2: Fatty Tuna Sushi,HQ3: Fatty Tuna Sushi x2"
        CookingRecipes(i, 3) = "77"
        'Tuna Sushi x4
        i = i + 1
        CookingRecipes(i, 0) = "Tuna Sushi x4"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Distilled Water,Ground Wasabi,Lakerda,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Tuna Sushi x6,HQ2: Fatty Tuna Sushi,HQ3: Fatty Tuna Sushi x2"
        CookingRecipes(i, 3) = "77"
        'Whitefish Stew
        i = i + 1
        CookingRecipes(i, 0) = "Whitefish Stew"
        CookingRecipes(i, 1) = "Fire,Bastore Bream,Black Pepper,Distilled Water,Popoto,Rock Salt,San d'Orian Carrot,Selbina Milk,Wild Onion"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "77"
        'Whitefish Stew
        i = i + 1
        CookingRecipes(i, 0) = "Whitefish Stew"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Distilled Water,Mercanbaligi,Popoto,Rock Salt,San d'Orian Carrot,Selbina Milk,Wild Onion"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "77"
        'Blackened Newt
        i = i + 1
        CookingRecipes(i, 0) = "Blackened Newt"
        CookingRecipes(i, 1) = "Fire,Bay Leaves,Dried Marjoram,Elshimo Newt,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Newt Flambe"
        CookingRecipes(i, 3) = "78"
        'Buche au Chocolat
        i = i + 1
        CookingRecipes(i, 0) = "Buche au Chocolat"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Bay Leaves,Bird Egg,Bubble Chocolate,Kukuru Bean,Maple Sugar,San d'Orian Flour,Selbina Butter,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Sylvan Excursion"
        ' A row with a key item can also list another craft. This row names Patissier in column 1
        ' and "78, Woodworking (3)" in column 3. The two facts live in different columns and must
        ' be parsed separately.
        CookingRecipes(i, 3) = "78, Woodworking (3)"
        'Goblin Pie x4
        i = i + 1
        CookingRecipes(i, 0) = "Goblin Pie x4"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Crawler Egg,Crayfish,Eggplant,Ginger,Honey,Pie Dough,Sunflower Seeds"
        CookingRecipes(i, 2) = "HQ: Hobgoblin Pie x4"
        CookingRecipes(i, 3) = "78"
        'Blackened Newt
        i = i + 1
        CookingRecipes(i, 0) = "Blackened Newt"
        CookingRecipes(i, 1) = "Fire,Bay Leaves,Dried Marjoram,Phanauet Newt,Rock Salt"
        CookingRecipes(i, 2) = "HQ: Newt Flambe"
        CookingRecipes(i, 3) = "79"
        'Chocomilk
        i = i + 1
        CookingRecipes(i, 0) = "Chocomilk"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Honey,Kukuru Bean x4,Maple Sugar,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Choco-delight"
        CookingRecipes(i, 3) = "79"
        'Herb Crawler Eggs
        i = i + 1
        CookingRecipes(i, 0) = "Herb Crawler Eggs"
        CookingRecipes(i, 1) = "Fire,Crawler Egg,Distilled Water,Ginger,Maple Sugar,Mhaura Garlic,Olive Oil,San d'Orian Carrot,Wild Onion"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "79"
        'Orange Kuchen
        i = i + 1
        CookingRecipes(i, 0) = "Orange Kuchen"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Maple Sugar,San d'Orian Flour,Saruta Orange x2,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Orange Kuchen +1"
        CookingRecipes(i, 3) = "80"
        'Shallops Tropicale
        i = i + 1
        CookingRecipes(i, 0) = "Shallops Tropicale"
        CookingRecipes(i, 1) = "Fire,Bay Leaves,Distilled Water,Kazham Pineapple,Rock Salt,Selbina Butter,Shall Shell x2"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "80"
        'Witch Nougat
        i = i + 1
        CookingRecipes(i, 0) = "Witch Nougat"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Lizard Egg,Maple Sugar,Roasted Almond,Selbina Butter,White Honey,Yagudo Cherry"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "80"
        'Goblin Drink
        i = i + 1
        CookingRecipes(i, 0) = "Goblin Drink"
        CookingRecipes(i, 1) = "Water,Distilled Water,Elshimo Newt,Frost Turnip,Gysahl Greens,La Theine Cabbage,San d'Orian Carrot,Watermelon,Wild Onion"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "81"
        'Karni Yarik
        i = i + 1
        CookingRecipes(i, 0) = "Karni Yarik"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Eggplant,Karakul Meat,Kazham Peppers,Mithran Tomato,Olive Oil,Rock Salt,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Karni Yarik +1"
        CookingRecipes(i, 3) = "81"
        'Pamama au Lait
        i = i + 1
        CookingRecipes(i, 0) = "Pamama au Lait"
        CookingRecipes(i, 1) = "Water,Honey,Pamamas x2,Selbina Milk"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "81"
        'Shark Fin Soup
        i = i + 1
        CookingRecipes(i, 0) = "Shark Fin Soup"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Chicken Bone,Distilled Water,Ginger,Popoto,Rock Salt,Silver Shark,Sleepshroom"
        CookingRecipes(i, 2) = "HQ: Ocean Soup"
        CookingRecipes(i, 3) = "81"
        'Tavnazian Taco x6
        i = i + 1
        CookingRecipes(i, 0) = "Tavnazian Taco x6"
        CookingRecipes(i, 1) = "Earth,Salsa,Tavnazian Salad,Tortilla x2"
        ' Earth is the element, and three inputs come from other rows. "Tavnazian Salad" is itself
        ' built from "Flint Caviar", which comes from "Emperor Roe", which comes from an Emperor
        ' Fish or a Morinabaligi. Following that chain means four stripped-name lookups, each
        ' landing on a row with a lower main level: 92 for the salad and caviar, then 82 for the
        ' roe.
        CookingRecipes(i, 2) = "HQ1: Tavnazian Taco x12,HQ2: Leremieu Taco x6,HQ3: Leremieu Taco x12"
        CookingRecipes(i, 3) = "81"
        'Cream Puff x4
        i = i + 1
        CookingRecipes(i, 0) = "Cream Puff x4"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Bird Egg,Distilled Water,Maple Sugar,Rock Salt,San d'Orian Flour,Selbina Butter,Uleguerand Milk,Vanilla"
        CookingRecipes(i, 2) = "HQ: Cream Puff x6"
        CookingRecipes(i, 3) = "81"
        'Beef Stewpot
        i = i + 1
        CookingRecipes(i, 0) = "Beef Stewpot"
        CookingRecipes(i, 1) = "Stewpot Mastery (Key Item),Fire,Bird Egg,Buffalo Meat,Cibol,Cotton Tofu,Distilled Water,Shirataki,Shungiku,Soy Stock"
        CookingRecipes(i, 2) = "HQ1: Prime Beef Stewpot,HQ2: Prized Beef Stewpot"
        CookingRecipes(i, 3) = "82"
        'Mushroom Salad
        i = i + 1
        CookingRecipes(i, 0) = "Mushroom Salad"
        CookingRecipes(i, 1) = "Wind,Agaricus,Batagreens,Burdock,King Truffle,Nopales,Olive Oil,Walnut,Woozyshroom"
        CookingRecipes(i, 2) = "HQ: Cathedral Salad"
        CookingRecipes(i, 3) = "82"
        'Boiled Tuna Head
        i = i + 1
        CookingRecipes(i, 0) = "Boiled Tuna Head"
        CookingRecipes(i, 1) = "Fire,Beaugreens,Distilled Water,Ginger,Grape Juice,Gugru Tuna,Maple Sugar,Rock Salt,Treant Bulb"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "82"
        'Emperor Roe x4
        i = i + 1
        CookingRecipes(i, 0) = "Emperor Roe x4"
        CookingRecipes(i, 1) = "Lightning,Emperor Fish"
        CookingRecipes(i, 2) = "HQ1: Emperor Roe x6,HQ2: Emperor Roe x8,HQ3: Emperor Roe x10"
        CookingRecipes(i, 3) = "82"
        'Emperor Roe x4
        i = i + 1
        CookingRecipes(i, 0) = "Emperor Roe x4"
        CookingRecipes(i, 1) = "Lightning,Morinabaligi"
        CookingRecipes(i, 2) = "HQ1: Emperor Roe x6,HQ2: Emperor Roe x8,HQ3: Emperor Roe x10"
        CookingRecipes(i, 3) = "82"
        'Goblin Drink
        i = i + 1
        CookingRecipes(i, 0) = "Goblin Drink"
        CookingRecipes(i, 1) = "Water,Distilled Water,Frost Turnip,Gysahl Greens,La Theine Cabbage,Phanauet Newt,San d'Orian Carrot,Watermelon,Wild Onion"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "82"
        'Bass Meuniere
        i = i + 1
        CookingRecipes(i, 0) = "Bass Meuniere"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Dark Bass,Olive Oil,Rock Salt,San d'Orian Flour,Saruta Orange,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Bass Meuniere +1"
        CookingRecipes(i, 3) = "83"
        'Chamomile Tea
        i = i + 1
        CookingRecipes(i, 0) = "Chamomile Tea"
        CookingRecipes(i, 1) = "Fire,Chamomile x2,Distilled Water,Honey"
        CookingRecipes(i, 2) = "HQ: Healing Tea"
        CookingRecipes(i, 3) = "83"
        'Pescatora x2
        i = i + 1
        CookingRecipes(i, 0) = "Pescatora x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Ahtapot,Istakoz,Istiridye,Mhaura Garlic,Pomodoro Sauce,Sandfish,Spaghetti"
        CookingRecipes(i, 2) = "HQ1: Pescatora x4,HQ2: Pescatora +1 x2,HQ3: Pescatora +1 x4"
        CookingRecipes(i, 3) = "83"
        'Pescatora x2
        i = i + 1
        CookingRecipes(i, 0) = "Pescatora x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Gold Lobster,Grimmonite,Mhaura Garlic,Pomodoro Sauce,Sandfish,Shall Shell,Spaghetti"
        CookingRecipes(i, 2) = "HQ1: Pescatora x4,HQ2: Pescatora +1 x2,HQ3: Pescatora +1 x4"
        CookingRecipes(i, 3) = "83"
        'Bream Risotto
        i = i + 1
        CookingRecipes(i, 0) = "Bream Risotto"
        CookingRecipes(i, 1) = "Fire,Bastore Bream,Black Pepper,Distilled Water,Mhaura Garlic,Olive Oil,Sage,Selbina Butter,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ: Sea Spray Risotto"
        CookingRecipes(i, 3) = "84"
        'Pepperoni x12
        i = i + 1
        CookingRecipes(i, 0) = "Pepperoni x12"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Buffalo Meat,Giant Sheep Meat,Kazham Peppers,Oak Log,Rock Salt,Sage"
        CookingRecipes(i, 2) = "None"
        ' The other-craft level can be a range, as in "Woodworking (16-24)". The text between the
        ' parentheses is "16-24", so a numeric parse fails and a reader has to split on "-" to get
        ' 16 and 24.
        CookingRecipes(i, 3) = "84, Woodworking (16-24)"
        'Sole Sushi x2
        i = i + 1
        CookingRecipes(i, 0) = "Sole Sushi x2"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Black Sole,Distilled Water,Ground Wasabi,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Sole Sushi +1 x2,HQ2: Sole Sushi +1 x3,HQ3: Sole Sushi +1 x4"
        CookingRecipes(i, 3) = "84"
        'Sole Sushi x2
        i = i + 1
        CookingRecipes(i, 0) = "Sole Sushi x2"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Dil,Distilled Water,Ground Wasabi,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Sole Sushi +1 x2,HQ2: Sole Sushi +1 x3,HQ3: Sole Sushi +1 x4"
        CookingRecipes(i, 3) = "84"
        'Steamed Catfish
        i = i + 1
        CookingRecipes(i, 0) = "Steamed Catfish"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Dried Marjoram,Giant Catfish,Grape Juice,Gysahl Greens,Maple Sugar,Popoto"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "84"
        'Mushroom Crepe
        i = i + 1
        CookingRecipes(i, 0) = "Mushroom Crepe"
        CookingRecipes(i, 1) = "Fire,Bird Egg,San d'Orian Flour,Uleguerand Milk,Danceshroom,Puffball,Beaugreens,Black Pepper"
        CookingRecipes(i, 2) = "HQ: Crepe Forestiere"
        CookingRecipes(i, 3) = "84"
        'Hellsteak
        i = i + 1
        CookingRecipes(i, 0) = "Hellsteak"
        CookingRecipes(i, 1) = "Fire,Bay Leaves,Black Pepper,Cerberus Meat,Olive Oil,Popoto,Rock Salt,San d'Orian Carrot,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Hellsteak +1"
        CookingRecipes(i, 3) = "85"
        'Pamama Tank
        i = i + 1
        CookingRecipes(i, 0) = "Pamama Tank"
        CookingRecipes(i, 1) = "Earth,Brass Tank,Karakul Leather,Pamama au Lait x4"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "85, Leathercraft (?)"
        'Pumpkin Pie x4
        i = i + 1
        CookingRecipes(i, 0) = "Pumpkin Pie x4"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Cinnamon,Distilled Water,Maple Sugar,Ogre Pumpkin,Pie Dough,Selbina Butter,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Pumpkin Pie +1 x4"
        CookingRecipes(i, 3) = "85"
        'Yellow Curry
        i = i + 1
        CookingRecipes(i, 0) = "Yellow Curry"
        CookingRecipes(i, 1) = "Fire,Coeurl Meat,Curry Powder,Distilled Water,Popoto,Selbina Milk,Turmeric,Wild Onion"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "85"
        'Jack-o'-Pie x3
        i = i + 1
        CookingRecipes(i, 0) = "Jack-o'-Pie x3"
        CookingRecipes(i, 1) = "Fire,Apkallu Egg,Cinnamon,Distilled Water,Maple Sugar,Ogre Pumpkin,Pie Dough,Selbina Butter,Selbina Milk"
        ' A tier count can be unknown: "HQ2: Jack-o'-Pie x?" ends in " x?", so the last " x" split
        ' gives "Jack-o'-Pie" and the count text "?". Integer.TryParse returns False on that text,
        ' which lets a reader show the name with no number.
        CookingRecipes(i, 2) = "HQ1: Jack-o'-Pie x6,HQ2: Jack-o'-Pie x?"
        CookingRecipes(i, 3) = "85"
        'Coconut Rusk
        i = i + 1
        CookingRecipes(i, 0) = "Coconut Rusk"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Bird Egg,Selbina Butter,Iron Bread,Elshimo Coconut"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "85"
        'Boscaiola x2
        i = i + 1
        CookingRecipes(i, 0) = "Boscaiola x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Danceshroom,King Truffle,Mhaura Garlic,Olive Oil,Pomodoro Sauce,Scream Fungus,Spaghetti,Wild Onion"
        CookingRecipes(i, 2) = "HQ1: Boscaiola x4,HQ2: Boscaiola +1,HQ3: Boscaiola +1 x4"
        CookingRecipes(i, 3) = "86"
        'Chocolate Cake
        i = i + 1
        CookingRecipes(i, 0) = "Chocolate Cake"
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Apkallu Egg,Bird Egg,Heart Chocolate,Maple Sugar,Olive Oil,San d'Orian Flour,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Silken Spirit"
        CookingRecipes(i, 3) = "86"
        'Marron Glace
        i = i + 1
        CookingRecipes(i, 0) = "Marron Glace"
        CookingRecipes(i, 1) = "Dark,Chestnut x2,Grape Juice,Maple Sugar"
        CookingRecipes(i, 2) = "HQ: Bijou Glace"
        CookingRecipes(i, 3) = "86"
        'Marron Glace
        i = i + 1
        CookingRecipes(i, 0) = "Marron Glace"
        CookingRecipes(i, 1) = "Patissier (Key Item),Dark,Baking Soda,Chestnut x2,Grape Juice,Maple Sugar"
        ' The second Marron Glace row adds Patissier and Baking Soda, keeps Dark as its element,
        ' and gives a different HQ name from the row above. As with Icecap Rolanberry and Snoll
        ' Gelato, the HQ result belongs to the row, not to the product.
        CookingRecipes(i, 2) = "HQ: Squirrel's Delight"
        CookingRecipes(i, 3) = "86"
        'Mushroom Stew
        i = i + 1
        CookingRecipes(i, 0) = "Mushroom Stew"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Coral Fungus,Danceshroom,Distilled Water,Popoto,Puffball,Rock Salt,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Witch Stew"
        CookingRecipes(i, 3) = "86"
        'Antica Broth x4
        i = i + 1
        CookingRecipes(i, 0) = "Antica Broth x4"
        CookingRecipes(i, 1) = "Water,Antican Acid x2,Antican Robe x2,Gelatin"
        CookingRecipes(i, 2) = "HQ1: Fragrant Antica Broth x2,HQ2: Fragrant Antica Broth x4,HQ3: Fragrant Antica Broth x6"
        CookingRecipes(i, 3) = "87"
        'Seafood Stew
        i = i + 1
        CookingRecipes(i, 0) = "Seafood Stew"
        CookingRecipes(i, 1) = "Fire,Ahtapot,Black Pepper,Distilled Water,Gysahl Greens,Istakoz,Istiridye,Popoto,Rock Salt"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "87"
        'Seafood Stew
        i = i + 1
        CookingRecipes(i, 0) = "Seafood Stew"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Distilled Water,Gold Lobster,Gysahl Greens,Nebimonite,Popoto,Rock Salt,Shall Shell"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "87"
        'Coeurl Sautee
        i = i + 1
        CookingRecipes(i, 0) = "Coeurl Sautee"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Coeurl Meat,Grape Juice,Honey,Olive Oil,Rock Salt,Selbina Butter,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Royal Sautee"
        CookingRecipes(i, 3) = "88"
        'Crimson Jelly
        i = i + 1
        CookingRecipes(i, 0) = "Crimson Jelly"
        CookingRecipes(i, 1) = "Earth,Apple Mint,Clot Plasma,Distilled Water,Gelatin,Maple Sugar,San d'Orian Grape"
        CookingRecipes(i, 2) = "HQ: Vermillion Jelly"
        CookingRecipes(i, 3) = "88"
        'Black Pudding
        i = i + 1
        CookingRecipes(i, 0) = "Black Pudding"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Buburimu Grape,Cinnamon,Kitron,Royal Grape,San d'Orian Flour,Saruta Orange,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Dusky Indulgence"
        CookingRecipes(i, 3) = "89"
        'Fin Sushi x4
        i = i + 1
        CookingRecipes(i, 0) = "Fin Sushi x4"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Distilled Water,Ground Wasabi,Kalkanbaligi,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Fin Sushi x6,HQ2: Fin Sushi +1 x2,HQ3: Fin Sushi +1 x3"
        CookingRecipes(i, 3) = "89"
        'Royal Omelette
        i = i + 1
        CookingRecipes(i, 0) = "Royal Omelette"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Black Pepper,Cockatrice Meat,King Truffle,Olive Oil,Rock Salt,Selbina Butter,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Imperial Omelette"
        CookingRecipes(i, 3) = "89"
        'Lebkuchen House
        i = i + 1
        CookingRecipes(i, 0) = "Lebkuchen House"
        ' "Cinna-cookie" names a product stored as "Cinna-cookie x33" in two rows with different
        ' eggs and levels. Stripping the suffix finds both rows, and either one yields the
        ' ingredient. The hyphen is part of the name, so the name must not be split on "-".
        CookingRecipes(i, 1) = "Fire,Baking Soda,Bird Egg,Bubble Chocolate,Cinna-cookie,Distilled Water,Honey,San d'Orian Flour,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Lebkuchen Manse"
        CookingRecipes(i, 3) = "90"
        'Rolanberry Pie x4
        i = i + 1
        CookingRecipes(i, 0) = "Rolanberry Pie x4"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Gelatin,Maple Sugar,Pie Dough,Rolanberry,San d'Orian Flour,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Rolanberry Pie +1 x4"
        CookingRecipes(i, 3) = "90"
        'Vampire Juice
        i = i + 1
        CookingRecipes(i, 0) = "Vampire Juice"
        CookingRecipes(i, 1) = "Water,Faerie Apple,Kaplumbaga,Mithran Tomato,Rolanberry"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "90"
        'Vampire Juice
        i = i + 1
        CookingRecipes(i, 0) = "Vampire Juice"
        CookingRecipes(i, 1) = "Water,Faerie Apple,Mithran Tomato,Red Terrapin,Rolanberry"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "90"
        'Angler Stewpot
        i = i + 1
        CookingRecipes(i, 0) = "Angler Stewpot"
        CookingRecipes(i, 1) = "Stewpot Mastery (Key Item),Fire,Cibol,Cotton Tofu,Danceshroom,Distilled Water,Fish Stock,Orobon Meat,Shirataki,Shungiku"
        CookingRecipes(i, 2) = "HQ1: Prime Angler Stewpot,HQ2: Prized Angler Stewpot"
        CookingRecipes(i, 3) = "91"
        'Persikos au Lait
        i = i + 1
        CookingRecipes(i, 0) = "Persikos au Lait"
        CookingRecipes(i, 1) = "Water,Honey,Persikos x2,Selbina Milk"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "91"
        'Meatloaf
        i = i + 1
        CookingRecipes(i, 0) = "Meatloaf"
        CookingRecipes(i, 1) = "Fire,Bird Egg,Black Pepper,Blue Peas,Buffalo Meat,Lynx Meat,Rock Salt,San d'Orian Flour,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Meatloaf +1"
        CookingRecipes(i, 3) = "91"
        'Salmon Croute
        i = i + 1
        CookingRecipes(i, 0) = "Salmon Croute"
        CookingRecipes(i, 1) = "Fire,Cheval Salmon,Crawler Egg,Grape Juice,Mhaura Garlic,Pie Dough,Rock Salt,Sage"
        CookingRecipes(i, 2) = "HQ1: Salmon Croute x2,HQ2: Salmon Croute x3,HQ3: Salmon Croute x4"
        CookingRecipes(i, 3) = "91"
        'Flint Caviar x3
        i = i + 1
        CookingRecipes(i, 0) = "Flint Caviar x3"
        ' Flint Caviar x3 takes the single-unit "Emperor Roe" as input, while the Emperor Roe rows
        ' make four per craft. One Emperor Roe craft therefore feeds four of these crafts, giving
        ' 4 × 3 = 12 Flint Caviar.
        CookingRecipes(i, 1) = "Dark,Emperor Roe,Rock Salt"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "92"
        'Mushroom Sautee
        i = i + 1
        CookingRecipes(i, 0) = "Mushroom Sautee"
        CookingRecipes(i, 1) = "Fire,Agaricus,Danceshroom,Kazham Peppers,Mhaura Garlic,Misareaux Parsley,Reishi Mushroom,Selbina Butter,Walnut"
        CookingRecipes(i, 2) = "HQ: Patriarch Sautee"
        CookingRecipes(i, 3) = "92"
        'Tavnazian Salad
        i = i + 1
        CookingRecipes(i, 0) = "Tavnazian Salad"
        CookingRecipes(i, 1) = "Wind,Apple Vinegar,Bastore Bream,Beaugreens,Flint Caviar,Frost Turnip,Grimmonite,Noble Lady,San d'Orian Carrot"
        CookingRecipes(i, 2) = "HQ: Leremieu Salad"
        CookingRecipes(i, 3) = "92"
        'Coeurl Sub x6
        i = i + 1
        CookingRecipes(i, 0) = "Coeurl Sub x6"
        CookingRecipes(i, 1) = "Earth,Coeurl Sautee,Crying Mustard,La Theine Cabbage,Mithran Tomato,Selbina Butter,White Bread"
        CookingRecipes(i, 2) = "HQ1: Coeurl Sub x12,HQ2: Coeurl Sub +1 x6,HQ3: Coeurl Sub +1 x12"
        CookingRecipes(i, 3) = "93"
        'Dorado Sushi x2
        i = i + 1
        CookingRecipes(i, 0) = "Dorado Sushi x2"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Distilled Water,Ground Wasabi,Noble Lady,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ1: Dorado Sushi +1 x2,HQ2: Dorado Sushi +1 x3"
        CookingRecipes(i, 3) = "93"
        'Flounder Meuniere
        i = i + 1
        CookingRecipes(i, 0) = "Flounder Meuniere"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Black Sole,Olive Oil,Rock Salt,San d'Orian Flour,Selbina Butter,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Flounder Meuniere +1"
        CookingRecipes(i, 3) = "93"
        'Flounder Meuniere
        i = i + 1
        CookingRecipes(i, 0) = "Flounder Meuniere"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Dil,Olive Oil,Rock Salt,San d'Orian Flour,Selbina Butter,Selbina Milk"
        CookingRecipes(i, 2) = "HQ: Flounder Meuniere +1"
        CookingRecipes(i, 3) = "93"
        'Urchin Sushi
        i = i + 1
        CookingRecipes(i, 0) = "Urchin Sushi"
        CookingRecipes(i, 1) = "Raw Fish Handling (Key Item),Earth,Bibiki Urchin,Distilled Water,Pamtam Kelp,Rice Vinegar,Tarutaru Rice"
        CookingRecipes(i, 2) = "HQ: Urchin Sushi +1"
        CookingRecipes(i, 3) = "93"
        'Black Curry
        i = i + 1
        CookingRecipes(i, 0) = "Black Curry"
        CookingRecipes(i, 1) = "Fire,Ahtapot,Black Pepper,Curry Powder,Distilled Water,Eggplant,Lakerda,Woozyshroom"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "94"
        'Black Curry
        i = i + 1
        CookingRecipes(i, 0) = "Black Curry"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Curry Powder,Distilled Water,Eggplant,Gugru Tuna,Nebimonite,Woozyshroom"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "94"
        'Hedgehog Pie
        i = i + 1
        CookingRecipes(i, 0) = "Hedgehog Pie"
        CookingRecipes(i, 1) = "Fire,Blue Peas,Buffalo Meat,King Truffle,Lizard Egg,Pie Dough,Rock Salt,San d'Orian Carrot,Selbina Butter"
        CookingRecipes(i, 2) = "HQ: Porcupine Pie"
        CookingRecipes(i, 3) = "94"
        'Tonosama Rice Ball x2
        i = i + 1
        CookingRecipes(i, 0) = "Tonosama Rice Ball x2"
        CookingRecipes(i, 1) = "Fire,Distilled Water,Flint Caviar,Pamtam Kelp,Rock Salt,Tarutaru Rice"
        ' Flint Caviar appears again as an ingredient, and the HQ "Shogun Rice Ball x2" keeps the
        ' base amount while changing the name. Parsing gives the same count, 2, on both sides, so
        ' only the name differs.
        CookingRecipes(i, 2) = "HQ: Shogun Rice Ball x2"
        CookingRecipes(i, 3) = "94"
        'Rabbit Pie x2
        i = i + 1
        CookingRecipes(i, 0) = "Rabbit Pie x2"
        CookingRecipes(i, 1) = "Fire,Agaricus,Black Pepper,Lynx Meat,Pie Dough,Rock Salt,San d'Orian Carrot,Selbina Butter,Wild Onion"
        CookingRecipes(i, 2) = "HQ1: Rabbit Pie x4,HQ2: Rabbit Pie x6"
        CookingRecipes(i, 3) = "94"
        'Dragon Steak
        i = i + 1
        CookingRecipes(i, 0) = "Dragon Steak"
        CookingRecipes(i, 1) = "Fire,Bay Leaves,Black Pepper,Dragon Meat,Olive Oil,Popoto,Rarab Tail,Rock Salt,San d'Orian Carrot"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "95"
        'Persikos Tank
        i = i + 1
        CookingRecipes(i, 0) = "Persikos Tank"
        CookingRecipes(i, 1) = "Earth,Brass Tank,Karakul Leather,Persikos au Lait x4"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "95, Leathercraft (?)"
        'Rice Dumpling x3
        i = i + 1
        CookingRecipes(i, 0) = "Rice Dumpling x3"
        CookingRecipes(i, 1) = "Fire,Bamboo Stick,Coral Fungus,Dhalmel Meat,Distilled Water,Maple Sugar,Rock Salt,Sticky Rice"
        CookingRecipes(i, 2) = "HQ1: Rice Dumpling x6,HQ2: Rice Dumpling x9,HQ3: Rice Dumpling x12"
        ' The other craft's level, 15, is far below the main level, 95. The product "Rice Dumpling
        ' x3" also shows tier counts rising as 6, 9 and 12, steady multiples of the base amount 3,
        ' though other rows in this table do not follow that step.
        CookingRecipes(i, 3) = "95, Woodworking (15)"
        'Hydra Kofte
        i = i + 1
        CookingRecipes(i, 0) = "Hydra Kofte"
        CookingRecipes(i, 1) = "Fire,Apkallu Egg,Black Pepper,Hydra Meat,Imperial Flour,Imperial Rice,Olive Oil,Rock Salt,Wild Onion"
        CookingRecipes(i, 2) = "HQ: Hydra Kofte +1"
        CookingRecipes(i, 3) = "95"
        'Arrabbiato x2
        i = i + 1
        CookingRecipes(i, 0) = "Arrabbiato x2"
        CookingRecipes(i, 1) = "Noodle Kneading (Key Item),Fire,Dragon Meat,Holy Basil,Kazham Peppers,Mhaura Garlic,Olive Oil,Pomodoro Sauce,Rock Salt,Spaghetti"
        CookingRecipes(i, 2) = "HQ1: Arrabbiato x4,HQ2: Arrabbiato +1 x2,HQ3: Arrabbiato +1 x4"
        CookingRecipes(i, 3) = "96"
        'Brain Stew
        i = i + 1
        CookingRecipes(i, 0) = "Brain Stew"
        CookingRecipes(i, 1) = "Fire,Apple Vinegar,Crying Mustard,Distilled Water,Gelatin,Honey,King Truffle,San d'Orian Flour,Yellow Globe"
        CookingRecipes(i, 2) = "HQ: Sophic Stew"
        CookingRecipes(i, 3) = "96"
        'Sea Bass Croute
        i = i + 1
        CookingRecipes(i, 0) = "Sea Bass Croute"
        CookingRecipes(i, 1) = "Fire,Grape Juice,King Truffle,Lizard Egg,Mhaura Garlic,Pie Dough,Rock Salt,Sage,Zafmlug Bass"
        CookingRecipes(i, 2) = "HQ1: Sea Bass Croute x2,HQ2: Sea Bass Croute x3,HQ3: Sea Bass Croute x4"
        CookingRecipes(i, 3) = "97"
        'Humpty Dumpty Effigy
        i = i + 1
        CookingRecipes(i, 0) = "Humpty Dumpty Effigy"
        CookingRecipes(i, 1) = "Fire,Apkallu Egg,Asphodel,Burdock,Kazham Pineapple,Pine Nuts,Rock Salt,Silk Cloth,Simsim"
        CookingRecipes(i, 2) = "None"
        ' Clothcraft appears with level 50 beside a main level of 97. The product has no suffix
        ' and its column 2 holds "None", so this row yields one name, a main level and one
        ' other-craft pair.
        CookingRecipes(i, 3) = "97, Clothcraft (50)"
        'Dragon Soup
        i = i + 1
        CookingRecipes(i, 0) = "Dragon Soup"
        CookingRecipes(i, 1) = "Fire,Black Pepper,Distilled Water,Dragon Meat,Frost Turnip,Ginger,Mhaura Garlic,Popoto,Wild Onion"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "98"
        'Nopales Salad
        i = i + 1
        CookingRecipes(i, 0) = "Nopales Salad"
        CookingRecipes(i, 1) = "Wind,Coriander,Kazham Peppers,Mithran Tomato,Nopales,Olive Oil,Rock Salt,Wild Onion,Kitron"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "98"
        'Cursed Beverage
        i = i + 1
        CookingRecipes(i, 0) = "Cursed Beverage"
        CookingRecipes(i, 1) = "Dark,Distilled Water,Divine Sap,Kitron,Malboro Vine,Selbina Milk"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "99"
        'Sweet Rice Cake x9
        i = i + 1
        CookingRecipes(i, 0) = "Sweet Rice Cake x9"
        CookingRecipes(i, 1) = "Fire,Cinnamon,Distilled Water,Fresh Mugwort,Gardenia Seed,Maple Sugar,Sticky Rice"
        CookingRecipes(i, 2) = "HQ: Sweet Rice Cake x12"
        CookingRecipes(i, 3) = "99"
        'Cursed Soup
        i = i + 1
        CookingRecipes(i, 0) = "Cursed Soup"
        CookingRecipes(i, 1) = "Water,Distilled Water,Honey,Kitron,Persikos,Royal Jelly"
        CookingRecipes(i, 2) = "None"
        ' Level 100 is the highest main number in the table, and this row and the next carry it.
        ' Every block after those two starts its level text with "?", so numeric ordering of the
        ' table ends with the Red Curry row.
        CookingRecipes(i, 3) = "100"
        'Red Curry
        i = i + 1
        CookingRecipes(i, 0) = "Red Curry"
        CookingRecipes(i, 1) = "Fire,Coriander,Curry Powder,Distilled Water,Dragon Meat,Kazham Peppers,Mithran Tomato,San d'Orian Carrot"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "100"
        'Butter Crepe
        i = i + 1
        CookingRecipes(i, 0) = "Butter Crepe"
        CookingRecipes(i, 1) = "Fire,San d'Orian Flour,Bird Egg,Maple Sugar,Selbina Butter,Uleguerand Milk"
        CookingRecipes(i, 2) = "HQ: Crepe Delice"
        ' An unknown main level is written "?", sometimes followed by a range in parentheses. "?
        ' (35-36)" has no leading number, so a reader that sorts by main level must decide where
        ' to put these rows. Their ranges, 35-36, 47-48, 71-72, 45-46 and 65-66 in this group, are
        ' not in ascending order.
        CookingRecipes(i, 3) = "? (35-36)"
        'Chocolate Crepe
        i = i + 1
        CookingRecipes(i, 0) = "Chocolate Crepe"
        CookingRecipes(i, 1) = "Fire,San d'Orian Flour,Bird Egg,Uleguerand Milk,Bubble Chocolate,Almond,Pamamas,Honey"
        CookingRecipes(i, 2) = "HQ: Crepe Caprice"
        CookingRecipes(i, 3) = "? (47-48)"
        'Pear Crepe
        i = i + 1
        CookingRecipes(i, 0) = "Pear Crepe"
        CookingRecipes(i, 1) = "Fire,San d'Orian Flour,Bird Egg,Derfland Pear,Honey,Faerie Apple,Cinnamon"
        CookingRecipes(i, 2) = "HQ: Crepe Belle Helene"
        CookingRecipes(i, 3) = "? (71-72)"
        'Sugar Rusk
        i = i + 1
        CookingRecipes(i, 0) = "Sugar Rusk"
        ' "Sugar Rusk" here has no suffix, the level text "? (45-46)" and "None" in column 2,
        ' while the earlier "Sugar Rusk x2" row has level 45 and an HQ result. A stripped-name
        ' lookup returns both rows, and only their level text and column 2 tell them apart.
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Bird Egg,Selbina Butter,Iron Bread,Maple Sugar"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "? (45-46)"
        'Chocolate Rusk
        i = i + 1
        CookingRecipes(i, 0) = "Chocolate Rusk"
        ' "Bubble Chocolate x2" again points at the row producing "Bubble Chocolate x12". The
        ' unknown level "? (65-66)" sits between rows whose ranges are lower, so position in this
        ' tail says nothing about level.
        CookingRecipes(i, 1) = "Patissier (Key Item),Fire,Bird Egg,Selbina Butter,Iron Bread,Bubble Chocolate x2"
        CookingRecipes(i, 2) = "None"
        CookingRecipes(i, 3) = "? (65-66)"
        'Cilbir
        i = i + 1
        CookingRecipes(i, 0) = "Cilbir"
        CookingRecipes(i, 1) = "Fire,Kazham Peppers,Mhaura Garlic,Selbina Butter,Rock Salt,Apkallu Egg x2,Yogurt"
        CookingRecipes(i, 2) = "HQ: Cibarious Cilbir"
        ' The bare "?" has neither a number nor a range. Splitting on ", " gives one piece, "?",
        ' and reading up to the first space also gives "?", so a numeric conversion of the main
        ' level fails for this row and the rows after it.
        CookingRecipes(i, 3) = "?"
        'Pogaca
        i = i + 1
        CookingRecipes(i, 0) = "Pogaca"
        CookingRecipes(i, 1) = "Fire,Apkallu Egg,Distilled Water,Maple Sugar,Rock Salt,San d'Orian Flour,Selbina Butter,Stone Cheese,Yogurt"
        CookingRecipes(i, 2) = "HQ: Pogaca +1"
        CookingRecipes(i, 3) = "?"
        'Simit x4
        i = i + 1
        CookingRecipes(i, 0) = "Simit x4"
        CookingRecipes(i, 1) = "Fire,Buburimu Grape,Distilled Water,Imperial Flour,Maple Sugar,Rock Salt,Selbina Milk,Simsim,White Honey"
        CookingRecipes(i, 2) = "HQ: Simit +1 x4"
        CookingRecipes(i, 3) = "?"
        'Yayla Corbasi
        i = i + 1
        CookingRecipes(i, 0) = "Yayla Corbasi"
        CookingRecipes(i, 1) = "Fire,Apkallu Egg,Apple Mint,Distilled Water,Imperial Flour,Imperial Rice,Rock Salt,Selbina Butter,Yogurt"
        CookingRecipes(i, 2) = "HQ: Yayla Corbasi +1"
        CookingRecipes(i, 3) = "?"
        'Yogurt x4
        i = i + 1
        CookingRecipes(i, 0) = "Yogurt x4"
        CookingRecipes(i, 1) = "Dark,Dogwood Log,Selbina Milk"
        CookingRecipes(i, 2) = "HQ1: Yogurt x6,HQ2: Yogurt x9,HQ3: Yogurt x12"
        ' Last row written. After this block, i is the index of the last filled row. "Dogwood Log"
        ' is a bare ingredient here, and the tiers rise 6, 9 and 12 from a base of 4. Any new
        ' recipe must be added as a full block with its own increment, or it overwrites this one.
        CookingRecipes(i, 3) = "?"
    End Sub

End Module
