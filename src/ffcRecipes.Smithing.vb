' Fills the two-dimensional table SmithingRecipes with a fixed catalogue of smithing entries, one
' row per entry and four text columns per row: the product name with an optional count, a
' comma-separated input list led by an element token, a comma-separated list of HQ outcomes or the
' word None, and a level string. A single private routine writes the rows in sequence and advances
' a local row counter after each block, so the table must be allocated with enough rows before
' that routine runs. Rows are ordered by rising leading level, first for synthesis entries and
' then, inside the Desynthesis region, for break-down entries whose product names carry a
' (Desynthesis) suffix.
Partial Module ffcRecipes
    ''' <summary>
    ''' Every row is addressed through the local counter x instead of fixed indexes, so inserting or
    ''' removing a block shifts all later rows with no other edits. The routine returns nothing and
    ''' reads nothing back; its whole effect is the cells it assigns. Calling it again rewrites the
    ''' same cells with the same text, so repeated calls leave the table unchanged. Being Private,
    ''' it can only be called from code inside the ffcRecipes module.
    ''' </summary>
    Private Sub CreateSmithingIndex()
        ' x is the next row to fill: starting at 0 puts the first entry in row 0, and each block
        ' leaves x one past the row it just wrote. The table's first dimension needs an upper
        ' bound at least as high as the last row written here; otherwise the first out-of-range
        ' assignment throws IndexOutOfRangeException and the fill stops partway, with the earlier
        ' rows already in place.
        Dim x As Integer = 0

        ' Column 0 holds the product. A name with no trailing " xN" stands for one item; later
        ' names such as "Battery x99" keep the count in the same string, so code that needs the
        ' bare item name has to remove that suffix before matching it against other names.
        SmithingRecipes(x, 0) = "Bronze Ingot"
        ' Column 1 is one comma-separated string whose first token is the element, here Fire,
        ' followed by the inputs. A count is written as " xN" after a name and a bare name means
        ' one, so splitting "Fire,Beastcoin x4" on commas gives "Fire" and "Beastcoin x4", that is
        ' four Beastcoin.
        SmithingRecipes(x, 1) = "Fire,Beastcoin x4"
        ' Column 2 holds the literal word None when no HQ outcome is listed, so code that checks
        ' for "no HQ" must compare against that text rather than test for an empty string or
        ' Nothing.
        SmithingRecipes(x, 2) = "None"
        ' Column 3 stays text rather than a number because most later rows append further data
        ' after the level. Here it is just "1"; code that wants the level as an integer should
        ' read only the leading digits, up to the first space or comma.
        SmithingRecipes(x, 3) = "1"
        ' The increment comes after all four column writes, so each block fills exactly one
        ' complete row. Without it the next block would overwrite this row, and the last row the
        ' table is sized for would stay unfilled.
        x += 1

        'Bronze Ingot copper (Mining)
        SmithingRecipes(x, 0) = "Bronze Ingot"
        ' Counts sit on the inputs that have them: "Copper Ore x3,Tin Ore" after the element token
        ' means three Copper Ore plus one Tin Ore, four items in all.
        SmithingRecipes(x, 1) = "Fire,Copper Ore x3,Tin Ore"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "2"
        x += 1

        'bronze leggings
        SmithingRecipes(x, 0) = "Bronze Leggings"
        ' Light is the element token here, and there is a single input. Two rows name Bronze
        ' Leggings, with level "2" here and "7, Leathercraft (1)" further down, so both are kept
        ' as separate entries and neither replaces the other.
        SmithingRecipes(x, 1) = "Light,Rusty Leggings"
        ' A single HQ outcome is written "HQ: name". Tiered outcomes use "HQ1:", "HQ2:" and
        ' "HQ3:", so a parser has to accept both the plain and the numbered prefix before the
        ' colon and take the item name from after ": ".
        SmithingRecipes(x, 2) = "HQ: Bronze Leggings +1"
        SmithingRecipes(x, 3) = "2"
        x += 1

        'lauan shield
        SmithingRecipes(x, 0) = "Lauan Shield"
        ' Inputs can name products of other rows. Bronze Sheet is the product of a row at level 4,
        ' so code that follows a crafting chain can look an input up in column 0 of this same
        ' table.
        SmithingRecipes(x, 1) = "Earth,Bronze Sheet,Lauan Lumber x2"
        SmithingRecipes(x, 2) = "HQ: Lauan Shield +1"
        ' The level string can carry a marker and other crafts. Split at its commas, "2 (Sub),
        ' Woodworking (7)" gives "2 (Sub)" and " Woodworking (7)": the first part starts with the
        ' level number and the later parts each give a craft name with its level in parentheses.
        SmithingRecipes(x, 3) = "2 (Sub), Woodworking (7)"
        x += 1

        'bronze ingot from bronze nuggets
        SmithingRecipes(x, 0) = "Bronze Ingot"
        ' Bronze Ingot appears a third time with another input set and level 3; the " x6" on
        ' Bronze Nugget means six of them go in alongside one Tin Ore.
        SmithingRecipes(x, 1) = "Fire,Bronze Nugget x6,Tin Ore"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "3"
        x += 1

        'bronze dagger
        SmithingRecipes(x, 0) = "Bronze Dagger"
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot,Copper Ingot"
        SmithingRecipes(x, 2) = "HQ: Bronze Dagger +1"
        SmithingRecipes(x, 3) = "3"
        x += 1

        'cat baghnakhs
        SmithingRecipes(x, 0) = "Cat Baghnakhs"
        ' Several counted and uncounted inputs can mix in one list: after Earth come three Bone
        ' Chip and one each of Bronze Sheet and Rabbit Hide. The level names Bonecraft, so the
        ' craft part is not limited to one set of names.
        SmithingRecipes(x, 1) = "Earth,Bone Chip x3,Bronze Sheet,Rabbit Hide"
        SmithingRecipes(x, 2) = "HQ: Cat Baghnakhs +1"
        SmithingRecipes(x, 3) = "3 (Sub), Bonecraft (9)"
        x += 1

        'light crossbow
        SmithingRecipes(x, 0) = "Light Crossbow"
        SmithingRecipes(x, 1) = "Earth,Ash Lumber,Bronze Ingot,Grass Thread"
        SmithingRecipes(x, 2) = "HQ: Light Crossbow +1"
        SmithingRecipes(x, 3) = "3 (Sub), Woodworking (12)"
        x += 1

        'bronze sheet
        SmithingRecipes(x, 0) = "Bronze Sheet"
        ' This is the row that the Lauan Shield and Cat Baghnakhs inputs point to. One Bronze
        ' Ingot gives one Bronze Sheet, and the sheet in turn feeds Bronze Scales at level 10, so
        ' chains of products run through the table.
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "4"
        x += 1

        'bronze cap
        SmithingRecipes(x, 0) = "Bronze Cap"
        SmithingRecipes(x, 1) = "Earth,Sheep Leather x2,Bronze Sheet"
        SmithingRecipes(x, 2) = "HQ: Bronze Cap +1"
        ' The "(Sub)" marker is optional. "4, Leathercraft (1)" has a bare number followed
        ' directly by a comma and another craft, so code must not expect the marker before any
        ' extra crafts.
        SmithingRecipes(x, 3) = "4, Leathercraft (1)"
        x += 1

        'goldfish bowl
        SmithingRecipes(x, 0) = "Goldfish Bowl"
        ' The number of inputs is open: after the Light token this list holds eight items, and
        ' hyphens inside names such as "Black Bubble-Eye" are not separators. Code showing or
        ' parsing inputs must not expect a fixed number of fields.
        SmithingRecipes(x, 1) = "Light,Black Bubble-Eye,Bronze Ingot,Crawler Calculus,Glass Sheet,Goldfish Set,Lauan Lumber,Sieglinde Putty,Tiny Goldfish"
        SmithingRecipes(x, 2) = "None"
        ' Two crafts can follow the level: "4 (Sub), Woodworking (10), Alchemy (7)" splits at its
        ' commas into three parts, the first holding the level and marker and each later part one
        ' craft with its level.
        SmithingRecipes(x, 3) = "4 (Sub), Woodworking (10), Alchemy (7)"
        x += 1

        'leather pouch
        SmithingRecipes(x, 0) = "Leather Pouch"
        ' An input can name an item whose own row comes later: Bronze Scales is produced at level
        ' 10, further down. Rows are ordered by level, not by dependency, so a chain lookup must
        ' search the whole table.
        SmithingRecipes(x, 1) = "Earth,Bronze Scales,Rabbit Hide,Sheep Leather x2"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "4 (Sub), Leathercraft (11)"
        x += 1

        'bronze mittens
        SmithingRecipes(x, 0) = "Bronze Mittens"
        SmithingRecipes(x, 1) = "Earth,Bronze Sheet,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Bronze Mittens +1"
        SmithingRecipes(x, 3) = "5, Leathercraft (2)"
        x += 1

        'pickaxe
        SmithingRecipes(x, 0) = "Pickaxe"
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot,Maple Lumber"
        ' Tiered HQ outcomes are listed in tier order as "HQn: item xCount". Split at commas this
        ' gives three entries whose counts are 2, 3 and 4 against a base product with no count,
        ' which means one.
        SmithingRecipes(x, 2) = "HQ1: Pickaxe x2,HQ2: Pickaxe x3,HQ3: Pickaxe x4"
        SmithingRecipes(x, 3) = "5, Woodworking (2)"
        x += 1

        'sickle
        SmithingRecipes(x, 0) = "Sickle"
        SmithingRecipes(x, 1) = "Fire,Ash Lumber,Bronze Ingot,Grass Cloth"
        SmithingRecipes(x, 2) = "HQ1: Sickle x2,HQ2: Sickle x3,HQ3: Sickle x4"
        SmithingRecipes(x, 3) = "5, Woodworking (3)"
        x += 1

        'bronze knife
        SmithingRecipes(x, 0) = "Bronze Knife"
        SmithingRecipes(x, 1) = "Fire,Ash Lumber,Bronze Ingot"
        SmithingRecipes(x, 2) = "HQ: Bronze Knife +1"
        SmithingRecipes(x, 3) = "5"
        x += 1

        'spiked club
        SmithingRecipes(x, 0) = "Spiked Club"
        ' Wind is the element token here, and the two counted inputs ("Walnut Lumber x2") come
        ' after the uncounted one. The order of inputs inside a list varies from row to row, so
        ' code comparing lists should treat them as sets of items with counts.
        SmithingRecipes(x, 1) = "Wind,Bronze Ingot,Walnut Lumber x2"
        SmithingRecipes(x, 2) = "HQ: Spiked Club +1"
        SmithingRecipes(x, 3) = "5 (Sub), Woodworking (33)"
        x += 1

        'bronze sword
        SmithingRecipes(x, 0) = "Bronze Sword"
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot x2,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Bronze Sword +1"
        SmithingRecipes(x, 3) = "6"
        x += 1

        'bronze knuckles
        SmithingRecipes(x, 0) = "Bronze Knuckles"
        SmithingRecipes(x, 1) = "Fire,Ash Lumber,Bronze Ingot,Bronze Sheet"
        SmithingRecipes(x, 2) = "HQ: Bronze Knuckles +1"
        SmithingRecipes(x, 3) = "6, Woodworking (1)"
        x += 1

        'battery
        SmithingRecipes(x, 0) = "Battery x99"
        ' Water is the element token, and "Lightning Cluster" further along is an ordinary input,
        ' so only the leading token is the element even where an input's name is also an element
        ' word.
        SmithingRecipes(x, 1) = "Water,Cermet Chunk,Copper Ingot,Distilled Water,Lightning Cluster,Rock Salt,Tin Ingot"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "6 (Sub), Alchemy (66)"
        x += 1
        'mahogany shield
        SmithingRecipes(x, 0) = "Mahogany Shield"
        SmithingRecipes(x, 1) = "Earth,Iron Sheet,Mahogany Lumber x2"
        ' An HQ outcome can be an item with a different name instead of the product name plus
        ' "+1", so the text after "HQ: " has to be taken as a full item name.
        SmithingRecipes(x, 2) = "HQ: Strong Shield"
        SmithingRecipes(x, 3) = "6 (Sub), Woodworking (34)"
        x += 1

        'spear
        SmithingRecipes(x, 0) = "Spear"
        SmithingRecipes(x, 1) = "Wind,Ash Lumber,Iron Ingot,Linen Thread"
        SmithingRecipes(x, 2) = "HQ: Spear +1"
        SmithingRecipes(x, 3) = "6 (Sub), Woodworking (31)"
        x += 1

        'bronze axe
        SmithingRecipes(x, 0) = "Bronze Axe"
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot x2,Ash Lumber"
        SmithingRecipes(x, 2) = "HQ: Bronze Axe +1"
        SmithingRecipes(x, 3) = "7, Woodworking (1)"
        x += 1

        'bronze leggings
        SmithingRecipes(x, 0) = "Bronze Leggings"
        SmithingRecipes(x, 1) = "Earth,Bronze Sheet x2,Sheep Leather x2"
        SmithingRecipes(x, 2) = "HQ: Bronze Leggings +1"
        SmithingRecipes(x, 3) = "7, Leathercraft (1)"
        x += 1

        'elm shield
        SmithingRecipes(x, 0) = "Elm Shield"
        ' Another " (Sub)" row with one craft. The leading number 7 is the level used for
        ' ordering; the Woodworking level 26 after it plays no part in where the row sits.
        SmithingRecipes(x, 1) = "Earth,Elm Lumber x2,Iron Sheet"
        SmithingRecipes(x, 2) = "HQ: Elm Shield +1"
        SmithingRecipes(x, 3) = "7 (Sub), Woodworking (26)"
        x += 1

        'mizu deppo
        SmithingRecipes(x, 0) = "Mizu-Deppo x33"
        SmithingRecipes(x, 1) = "Earth,Bronze Sheet,Chestnut Lumber,Distilled Water"
        ' Tiers can stop at two: "HQ1" and "HQ2" give 66 and 99 against a base of 33, so code must
        ' not expect three tiers in every tiered list.
        SmithingRecipes(x, 2) = "HQ1: Mizu-Deppo x66,HQ2: Mizu-Deppo x99"
        SmithingRecipes(x, 3) = "7 (Sub), Woodworking (34)"
        x += 1

        'crossbow
        SmithingRecipes(x, 0) = "Crossbow"
        SmithingRecipes(x, 1) = "Wind,Chestnut Lumber,Glass Fiber,Iron Ingot"
        SmithingRecipes(x, 2) = "HQ: Crossbow +1"
        SmithingRecipes(x, 3) = "8 (Sub), Woodworking (33)"
        x += 1

        'xiphos
        SmithingRecipes(x, 0) = "Xiphos"
        ' The extra craft here is Bonecraft at level 2, with no "(Sub)" marker, next to a main
        ' level of 8.
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot x2,Giant Femur"
        SmithingRecipes(x, 2) = "HQ: Xiphos +1"
        SmithingRecipes(x, 3) = "8, Bonecraft (2)"
        x += 1

        'hatchet
        SmithingRecipes(x, 0) = "Hatchet"
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot x2,Maple Lumber"
        SmithingRecipes(x, 2) = "HQ1: Hatchet x2,HQ2: Hatchet x3,HQ3: Hatchet x4"
        SmithingRecipes(x, 3) = "8, Woodworking (3)"
        x += 1

        'bronze zaghnal
        SmithingRecipes(x, 0) = "Bronze Zaghnal"
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot x2,Ash Lumber,Grass Cloth"
        SmithingRecipes(x, 2) = "HQ: Bronze Zaghnal +1"
        SmithingRecipes(x, 3) = "8, Woodworking (6)"
        x += 1

        'faceguard
        SmithingRecipes(x, 0) = "Faceguard"
        SmithingRecipes(x, 1) = "Wind,Bronze Sheet,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Faceguard +1"
        SmithingRecipes(x, 3) = "9"
        x += 1

        'bronze subligar
        SmithingRecipes(x, 0) = "Bronze Subligar"
        SmithingRecipes(x, 1) = "Earth,Bronze Sheet,Grass Cloth,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Bronze Subligar +1"
        SmithingRecipes(x, 3) = "9, Leathercraft (1)"
        x += 1

        'bronze spear
        SmithingRecipes(x, 0) = "Bronze Spear"
        SmithingRecipes(x, 1) = "Wind,Ash Lumber,Bronze Ingot,Grass Thread"
        SmithingRecipes(x, 2) = "HQ: Bronze Spear +1"
        SmithingRecipes(x, 3) = "9 (Sub), Woodworking (18)"
        x += 1

        ' Worm lure(Crafting)
        SmithingRecipes(x, 0) = "Worm Lure"
        SmithingRecipes(x, 1) = "Fire,Animal Glue,Glass Fiber,Iron Ingot"
        ' Each tier here names a different item (Frog, Shrimp and Lizard Lure) with no count, so
        ' counts in HQ lists are optional just as they are in input lists.
        SmithingRecipes(x, 2) = "HQ1: Frog Lure,HQ2: Shrimp Lure,HQ3: Lizard Lure"
        SmithingRecipes(x, 3) = "9 (Sub), Alchemy (46)"
        x += 1

        'bronze scales
        SmithingRecipes(x, 0) = "Bronze Scales"
        SmithingRecipes(x, 1) = "Wind,Bronze Sheet"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "10"
        x += 1

        'bronze mace
        SmithingRecipes(x, 0) = "Bronze Mace"
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot x3"
        SmithingRecipes(x, 2) = "HQ: Bronze Mace +1"
        SmithingRecipes(x, 3) = "10"
        x += 1

        'bronze harness
        SmithingRecipes(x, 0) = "Bronze Harness"
        ' Two counted inputs in one row: two Sheep Leather and three Bronze Sheet, five items
        ' after the Earth token.
        SmithingRecipes(x, 1) = "Earth,Sheep Leather x2,Bronze Sheet x3"
        SmithingRecipes(x, 2) = "HQ: Bronze Harness +1"
        SmithingRecipes(x, 3) = "11"
        x += 1

        'scale finger gauntlets
        SmithingRecipes(x, 0) = "Scale Finger Gauntlets"
        ' Leather Gloves is an input taken as a finished item. The Desynthesis region below has a
        ' row that breaks Scale Finger Gauntlets back down, so one item name can occur in both
        ' parts of the table.
        SmithingRecipes(x, 1) = "Earth,Leather Gloves,Cotton Thread,Bronze Scales x2"
        SmithingRecipes(x, 2) = "HQ: Solid Finger Gauntlets"
        SmithingRecipes(x, 3) = "11"
        x += 1

        'halberd
        SmithingRecipes(x, 0) = "Halberd"
        SmithingRecipes(x, 1) = "Earth,Ash Lumber,Steel Ingot,Wool Thread"
        SmithingRecipes(x, 2) = "HQ: Halberd +1"
        SmithingRecipes(x, 3) = "11 (Sub), Woodworking (42)"
        x += 1

        'oak shield
        SmithingRecipes(x, 0) = "Oak Shield"
        SmithingRecipes(x, 1) = "Earth,Iron Sheet,Oak Lumber x2"
        SmithingRecipes(x, 2) = "HQ: Oak Shield +1"
        SmithingRecipes(x, 3) = "11 (Sub), Woodworking (48)"
        x += 1

        'quarterstaff
        SmithingRecipes(x, 0) = "Quarterstaff"
        SmithingRecipes(x, 1) = "Wind,Iron Ingot,Walnut Lumber x2"
        SmithingRecipes(x, 2) = "HQ: Footman's Staff"
        SmithingRecipes(x, 3) = "11 (Sub), Woodworking (50)"
        x += 1

        'riot grenade
        SmithingRecipes(x, 0) = "Riot Grenade x4"
        ' The three Riot Grenade rows share product, HQ list and main level 11. The second swaps
        ' Yuhtunga Sulfur for Sulfur, the third also swaps Bomb Ash x3 for Cluster Ash, and the
        ' Alchemy level rises 60, 63, 64.
        SmithingRecipes(x, 1) = "Earth,Bomb Ash x3,Bronze Sheet,Firesand x2,Paralysis Dust,Yuhtunga Sulfur"
        SmithingRecipes(x, 2) = "HQ1: Riot Grenade x6,HQ2: Riot Grenade x9,HQ3: Riot Grenade x12"
        SmithingRecipes(x, 3) = "11 (Sub), Alchemy (60)"
        x += 1

        'riot grenade
        SmithingRecipes(x, 0) = "Riot Grenade x4"
        SmithingRecipes(x, 1) = "Earth,Bomb Ash x3,Bronze Sheet,Firesand x2,Paralysis Dust,Sulfur"
        SmithingRecipes(x, 2) = "HQ1: Riot Grenade x6,HQ2: Riot Grenade x9,HQ3: Riot Grenade x12"
        SmithingRecipes(x, 3) = "11 (Sub), Alchemy (63)"
        x += 1

        'riot grenade
        SmithingRecipes(x, 0) = "Riot Grenade x4"
        SmithingRecipes(x, 1) = "Earth,Bronze Sheet,Cluster Ash,Firesand x2,Paralysis Dust,Sulfur"
        SmithingRecipes(x, 2) = "HQ1: Riot Grenade x6,HQ2: Riot Grenade x9,HQ3: Riot Grenade x12"
        SmithingRecipes(x, 3) = "11 (Sub), Alchemy (64)"
        x += 1

        'bronze rod
        SmithingRecipes(x, 0) = "Bronze Rod"
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot x2,Copper Ingot"
        SmithingRecipes(x, 2) = "HQ: Bronze Rod +1"
        SmithingRecipes(x, 3) = "12"
        x += 1

        'bronze bullet
        SmithingRecipes(x, 0) = "Bronze Bullet x33"
        ' Ammunition rows pair a base count in the name (x33) with HQ counts of 66 and 99; the
        ' third Bronze Ingot use here consumes one ingot for 33 bullets.
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot,Firesand"
        SmithingRecipes(x, 2) = "HQ1: Bronze Bullet x66,HQ2: Bronze Bullet x99"
        SmithingRecipes(x, 3) = "13 (Sub), Alchemy (38)"
        x += 1

        'spartan bullet
        SmithingRecipes(x, 0) = "Spartan Bullet x33"
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot,Copper Ingot,Firesand,Twinkle Powder"
        SmithingRecipes(x, 2) = "HQ1: Spartan Bullet x66,HQ2: Spartan Bullet x99"
        SmithingRecipes(x, 3) = "13 (Sub), Alchemy (71)"
        x += 1

        'scale greaves
        SmithingRecipes(x, 0) = "Scale Greaves"
        SmithingRecipes(x, 1) = "Earth,Leather Highboots,Bronze Scales x2,Cotton Thread"
        SmithingRecipes(x, 2) = "HQ: Solid Greaves"
        SmithingRecipes(x, 3) = "13"
        x += 1

        'bronze hammer
        SmithingRecipes(x, 0) = "Bronze Hammer"
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot x2,Chestnut Lumber"
        SmithingRecipes(x, 2) = "HQ: Bronze Hammer +1"
        SmithingRecipes(x, 3) = "14"
        x += 1

        'bronze bolt heads
        SmithingRecipes(x, 0) = "Bronze Bolt Heads x6"
        SmithingRecipes(x, 1) = "Wind,Bronze Ingot"
        ' The base product gives six Bolt Heads and the three tiers give 8, 10 and 12; the same
        ' pattern repeats in the bolt-head rows that follow, each adding its own input items to
        ' one Bronze Ingot.
        SmithingRecipes(x, 2) = "HQ1: Bronze Bolt Heads x8,HQ2: Bronze Bolt Heads x10,HQ3: Bronze Bolt Heads x12"
        SmithingRecipes(x, 3) = "14"
        x += 1

        'acid bolt heads
        SmithingRecipes(x, 0) = "Acid Bolt Heads x6"
        SmithingRecipes(x, 1) = "Wind,Animal Glue,Bronze Ingot,Vitriol"
        SmithingRecipes(x, 2) = "HQ1: Acid Bolt Heads x8,HQ2: Acid Bolt Heads x10,HQ3: Acid Bolt Heads x12"
        SmithingRecipes(x, 3) = "14 (Sub), Alchemy (45)"
        x += 1

        'blind bolt heads
        SmithingRecipes(x, 0) = "Blind Bolt Heads x6"
        SmithingRecipes(x, 1) = "Wind,Animal Glue,Blinding Potion,Bronze Ingot"
        SmithingRecipes(x, 2) = "HQ1: Blind Bolt Heads x8,HQ2: Blind Bolt Heads x10,HQ3: Blind Bolt Heads x12"
        SmithingRecipes(x, 3) = "14 (Sub), Alchemy (31)"
        x += 1

        'bloody bolt heads
        SmithingRecipes(x, 0) = "Bloody Bolt Heads x6"
        SmithingRecipes(x, 1) = "Wind,Beastman Blood,Bronze Ingot,Revival Tree Root"
        SmithingRecipes(x, 2) = "HQ1: Bloody Bolt Heads x8,HQ2: Bloody Bolt Heads x10,HQ3: Bloody Bolt Heads x12"
        SmithingRecipes(x, 3) = "14 (Sub), Alchemy (81) "
        x += 1

        'great club
        SmithingRecipes(x, 0) = "Great Club"
        SmithingRecipes(x, 1) = "Wind,Bronze Ingot,Mahogany Lumber"
        SmithingRecipes(x, 2) = "HQ: Great Club +1"
        SmithingRecipes(x, 3) = "14 (Sub), Woodworking (54)"
        x += 1

        'holy bolt heads
        SmithingRecipes(x, 0) = "Holy Bolt Heads x6"
        SmithingRecipes(x, 1) = "Wind,Bronze Ingot,Holy Water x2"
        SmithingRecipes(x, 2) = "HQ1: Holy Bolt Heads x8,HQ2: Holy Bolt Heads x10,HQ3: Holy Bolt Heads x12"
        SmithingRecipes(x, 3) = "14 (Sub), Alchemy (53)"
        x += 1

        'sleep bolt heads
        SmithingRecipes(x, 0) = "Sleep Bolt Heads x6"
        SmithingRecipes(x, 1) = "Wind,Animal Glue,Bronze Ingot,Sleeping Potion"
        SmithingRecipes(x, 2) = "HQ1: Sleep Bolt Heads x8,HQ2: Sleep Bolt Heads x10,HQ3: Sleep Bolt Heads x12"
        SmithingRecipes(x, 3) = "14 (Sub), Alchemy (67)"
        x += 1

        'venom bolt heads
        SmithingRecipes(x, 0) = "Venom Bolt Heads x6"
        SmithingRecipes(x, 1) = "Wind,Animal Glue,Bronze Ingot,Venom Potion"
        SmithingRecipes(x, 2) = "HQ1: Venom Bolt Heads x8,HQ2: Venom Bolt Heads x10,HQ3: Venom Bolt Heads x12"
        SmithingRecipes(x, 3) = "14 (Sub), Alchemy (76) "
        x += 1

        'scale cuisses
        SmithingRecipes(x, 0) = "Scale Cuisses"
        SmithingRecipes(x, 1) = "Earth,Bronze Scales x2,Cotton Thread,Leather Trousers"
        SmithingRecipes(x, 2) = "HQ: Solid Cuisses"
        SmithingRecipes(x, 3) = "15"
        x += 1

        'tin ingot
        SmithingRecipes(x, 0) = "Tin Ingot"
        ' Tin Ingot sits at level 15 although Tin Ore is already an input at level 2. The table
        ' does not require an input to have its own row earlier, or at all.
        SmithingRecipes(x, 1) = "Fire,Tin Ore x4"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "15"
        x += 1

        'kaginawa
        SmithingRecipes(x, 0) = "Kaginawa x33"
        SmithingRecipes(x, 1) = "Earth,Bronze Ingot,Grass Thread,Manticore Hair"
        SmithingRecipes(x, 2) = "HQ1: Kaginawa x66,HQ2: Kaginawa x99"
        SmithingRecipes(x, 3) = "15 (Sub), Clothcraft (29)"
        x += 1

        'scale mail
        SmithingRecipes(x, 0) = "Scale Mail"
        ' Four Bronze Scales plus one each of three other items under Earth; the scales come from
        ' the level 10 row, which itself takes a Bronze Sheet.
        SmithingRecipes(x, 1) = "Earth,Bronze Scales x4,Cotton Thread,Sheep Leather,Leather Vest"
        SmithingRecipes(x, 2) = "HQ: Solid Mail"
        SmithingRecipes(x, 3) = "17"
        x += 1

        'aspis
        SmithingRecipes(x, 0) = "Aspis"
        SmithingRecipes(x, 1) = "Fire,Bronze Sheet x2,Ash Lumber"
        SmithingRecipes(x, 2) = "HQ: Aspis +1"
        SmithingRecipes(x, 3) = "18"
        x += 1

        'bronze bed
        SmithingRecipes(x, 0) = "Bronze Bed"
        ' The level string "19, Clothcraft (19)" has the same number twice, the main level and the
        ' Clothcraft level, so code must take the first number and not search for any number.
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot x4,Grass Thread,Cotton Cloth x2,Saruta Cotton"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "19, Clothcraft (19)"
        x += 1

        'banded helm
        SmithingRecipes(x, 0) = "Banded Helm"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Iron Sheet,Mythril Chain,Mythril Sheet,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Banded Helm +1"
        SmithingRecipes(x, 3) = "19 (Sub), Goldsmithing (48)"
        x += 1

        'hyo
        SmithingRecipes(x, 0) = "Hyo x8"
        SmithingRecipes(x, 1) = "Wind,Cotton Thread,Iron Ingot,Velvet Cloth"
        SmithingRecipes(x, 2) = "HQ1: Hyo x12,HQ2: Hyo x16,HQ3: Hyo x20"
        SmithingRecipes(x, 3) = "19 (Sub), Clothcraft (65)"
        x += 1

        'round shield
        SmithingRecipes(x, 0) = "Round Shield"
        SmithingRecipes(x, 1) = "Earth,Iron Sheet,Mahogany Lumber,Oak Lumber"
        SmithingRecipes(x, 2) = "HQ: Round Shield +1"
        SmithingRecipes(x, 3) = "19 (Sub), Woodworking (74)"
        x += 1

        'thief's tools
        SmithingRecipes(x, 0) = "Thief's Tools x4"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Iron Ingot,Yew Lumber"
        SmithingRecipes(x, 2) = "None"
        ' Three parts in the level string: "19 (Sub)" and then two crafts, Goldsmithing (28) and
        ' Woodworking (13).
        SmithingRecipes(x, 3) = "19 (Sub), Goldsmithing (28), Woodworking (13)"
        x += 1

        'zamburak
        SmithingRecipes(x, 0) = "Zamburak"
        SmithingRecipes(x, 1) = "Wind,Coeurl Whisker,Oak Lumber,Steel Ingot"
        SmithingRecipes(x, 2) = "HQ: Zamburak +1"
        SmithingRecipes(x, 3) = "19 (Sub), Woodworking (43)"
        x += 1

        'poison arrowheads
        SmithingRecipes(x, 0) = "Poison Arrowheads x6"
        SmithingRecipes(x, 1) = "Wind,Animal Glue,Copper Ingot,Iron Ingot,Poison Potion"
        SmithingRecipes(x, 2) = "HQ1: Poison Arrowheads x8,HQ2: Poison Arrowheads x10,HQ3: Poison Arrowheads x12"
        SmithingRecipes(x, 3) = "20 (Sub), Alchemy (21)"
        x += 1

        'scimitar cactus
        SmithingRecipes(x, 0) = "Scimitar Cactus"
        ' The second row with the Water element token; its level also names Woodworking, at 79,
        ' far above the main level of 20.
        SmithingRecipes(x, 1) = "Water,Cactus Arm,Humus,Iron Sheet,Red Gravel"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "20 (Sub), Woodworking (79)"
        x += 1

        'iron ingot from iron ore
        SmithingRecipes(x, 0) = "Iron Ingot"
        SmithingRecipes(x, 1) = "Fire,Iron Ore x4"
        ' Iron Ingot's HQ outcome is Steel Ingot, a different product. A second Iron Ingot row
        ' follows at level 21 with other inputs and the same HQ text.
        SmithingRecipes(x, 2) = "HQ: Steel Ingot"
        SmithingRecipes(x, 3) = "20"
        x += 1

        'iron arrowheads
        SmithingRecipes(x, 0) = "Iron Arrowheads x6"
        SmithingRecipes(x, 1) = "Wind,Copper Ingot,Iron Ingot"
        SmithingRecipes(x, 2) = "HQ1: Iron Arrowheads x8,HQ2: Iron Arrowheads x10,HQ3: Iron Arrowheads x12"
        SmithingRecipes(x, 3) = "20"
        x += 1

        'paktong ingot
        SmithingRecipes(x, 0) = "Paktong Ingot"
        SmithingRecipes(x, 1) = "Fire,Kopparnickel Ore,Zinc Ore,Copper Ore x2"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "20"
        x += 1

        'knife
        SmithingRecipes(x, 0) = "Knife"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot,Elm Lumber"
        SmithingRecipes(x, 2) = "HQ: Knife +1"
        SmithingRecipes(x, 3) = "21"
        x += 1

        'metal knuckles
        SmithingRecipes(x, 0) = "Metal Knuckles"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot,Iron Sheet,Holly Lumber"
        SmithingRecipes(x, 2) = "HQ: Metal Knuckles +1"
        SmithingRecipes(x, 3) = "21"
        x += 1

        'iron ingot from iron nuggets
        SmithingRecipes(x, 0) = "Iron Ingot"
        SmithingRecipes(x, 1) = "Fire,Iron Ore,Iron Nugget x6"
        SmithingRecipes(x, 2) = "HQ: Steel Ingot"
        SmithingRecipes(x, 3) = "21"
        x += 1

        'iron sheet
        SmithingRecipes(x, 0) = "Iron Sheet"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "22"
        x += 1

        'shuriken
        SmithingRecipes(x, 0) = "Shuriken x33"
        SmithingRecipes(x, 1) = "Wind,Steel Ingot,Cotton Thread"
        ' A single HQ entry can keep a count: "Shuriken x66" doubles the base of 33, written with
        ' the plain "HQ:" prefix rather than "HQ1:".
        SmithingRecipes(x, 2) = "HQ: Shuriken x66"
        SmithingRecipes(x, 3) = "22"
        x += 1

        'makibishi
        SmithingRecipes(x, 0) = "Makibishi x33"
        SmithingRecipes(x, 1) = "Wind,Iron Scales"
        SmithingRecipes(x, 2) = "HQ: Makibishi x66"
        SmithingRecipes(x, 3) = "23"
        x += 1

        'baghnakhs
        SmithingRecipes(x, 0) = "Baghnakhs"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot,Iron Sheet"
        SmithingRecipes(x, 2) = "HQ: Baghnakhs +1"
        SmithingRecipes(x, 3) = "23"
        x += 1

        'butterfly axe
        SmithingRecipes(x, 0) = "Butterfly Axe"
        ' Inputs of different metals can appear together; here one Iron Ingot and two Bronze Ingot
        ' go in with one Maple Lumber.
        SmithingRecipes(x, 1) = "Fire,Iron Ingot,Bronze Ingot x2,Maple Lumber"
        SmithingRecipes(x, 2) = "HQ: Butterfly Axe +1"
        SmithingRecipes(x, 3) = "23"
        x += 1

        'mace
        SmithingRecipes(x, 0) = "Mace"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot x3"
        SmithingRecipes(x, 2) = "HQ: Mace +1"
        SmithingRecipes(x, 3) = "24"
        x += 1

        'scimitar
        SmithingRecipes(x, 0) = "Scimitar"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot x2,Brass Ingot"
        SmithingRecipes(x, 2) = "HQ: Scimitar +1"
        SmithingRecipes(x, 3) = "24"
        x += 1

        'iron sword
        SmithingRecipes(x, 0) = "Iron Sword"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot x2,Lizard Skin"
        SmithingRecipes(x, 2) = "HQ: Iron Sword +1"
        SmithingRecipes(x, 3) = "25"
        x += 1

        'spatha
        SmithingRecipes(x, 0) = "Spatha"
        SmithingRecipes(x, 1) = "Fire,Bronze Ingot x3,Lizard Skin"
        SmithingRecipes(x, 2) = "HQ: Spatha +1"
        SmithingRecipes(x, 3) = "25"
        x += 1

        'baselard
        SmithingRecipes(x, 0) = "Baselard"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot,Steel Ingot"
        SmithingRecipes(x, 2) = "HQ: Baselard +1"
        SmithingRecipes(x, 3) = "25"
        x += 1

        'iron scales
        SmithingRecipes(x, 0) = "Iron Scales"
        SmithingRecipes(x, 1) = "Wind,Iron Sheet"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "26"
        x += 1

        'battleaxe
        SmithingRecipes(x, 0) = "Battleaxe"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot x2,Holly Lumber"
        SmithingRecipes(x, 2) = "HQ: Battleaxe +1"
        SmithingRecipes(x, 3) = "26"
        x += 1

        'bilbo
        SmithingRecipes(x, 0) = "Bilbo"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot,Silver Ingot"
        SmithingRecipes(x, 2) = "HQ: Bilbo +1"
        SmithingRecipes(x, 3) = "28"
        x += 1

        'iron mask
        SmithingRecipes(x, 0) = "Iron Mask"
        SmithingRecipes(x, 1) = "Earth,Brass Sheet,Iron Sheet"
        SmithingRecipes(x, 2) = "HQ: Iron Mask +1"
        SmithingRecipes(x, 3) = "29"
        x += 1

        'iron chain
        SmithingRecipes(x, 0) = "Iron Chain"
        SmithingRecipes(x, 1) = "Earth,Iron Ingot x2"
        ' A product with no count suffix can still have counted HQ tiers: the base gives one Iron
        ' Chain and the tiers give 2, 3 and 4. Iron Chain then feeds Chain Mittens a few rows
        ' below.
        SmithingRecipes(x, 2) = "HQ1: Iron Chain x2,HQ2: Iron Chain x3,HQ3: Iron Chain x4"
        SmithingRecipes(x, 3) = "30"
        x += 1

        'rod
        SmithingRecipes(x, 0) = "Rod"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot x2,Bronze Ingot"
        SmithingRecipes(x, 2) = "HQ: Rod +1"
        SmithingRecipes(x, 3) = "31"
        x += 1

        'two-handed Sword
        SmithingRecipes(x, 0) = "Two-Handed Sword"
        ' Two rows name Two-Handed Sword: this one with Light and a single input at level 31, the
        ' other with Fire and eight items at level 41 with two extra crafts.
        SmithingRecipes(x, 1) = "Light,Rusty Greatsword"
        SmithingRecipes(x, 2) = "HQ: Two-Handed Sword +1"
        SmithingRecipes(x, 3) = "31"
        x += 1

        'greataxe
        SmithingRecipes(x, 0) = "Greataxe"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot x2,Mythril Ingot,Holly Lumber"
        SmithingRecipes(x, 2) = "HQ: Greataxe +1"
        SmithingRecipes(x, 3) = "31"
        x += 1

        'chain mittens
        SmithingRecipes(x, 0) = "Chain Mittens"
        SmithingRecipes(x, 1) = "Earth,Iron Chain x2,Ram Leather"
        SmithingRecipes(x, 2) = "HQ: Chain Mittens +1"
        SmithingRecipes(x, 3) = "31"
        x += 1

        'tuck
        SmithingRecipes(x, 0) = "Tuck"
        SmithingRecipes(x, 1) = "Fire,Mythril Ingot,Silver Ingot"
        SmithingRecipes(x, 2) = "HQ: Tuck +1"
        SmithingRecipes(x, 3) = "31"
        x += 1

        'iron finger gauntlets
        SmithingRecipes(x, 0) = "Iron Finger Gauntlets"
        SmithingRecipes(x, 1) = "Earth,Iron Scales x2,Cotton Thread,Leather Gloves"
        SmithingRecipes(x, 2) = "HQ: Iron Finger Gauntlets +1"
        SmithingRecipes(x, 3) = "31"
        x += 1

        'claws
        SmithingRecipes(x, 0) = "Claws"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot,Beetle Jaw"
        SmithingRecipes(x, 2) = "HQ: Claws +1"
        SmithingRecipes(x, 3) = "32"
        x += 1

        'scythe
        SmithingRecipes(x, 0) = "Scythe"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot x3,Holly Lumber,Grass Cloth"
        SmithingRecipes(x, 2) = "HQ: Scythe +1"
        SmithingRecipes(x, 3) = "32"
        x += 1

        'claymore
        SmithingRecipes(x, 0) = "Claymore"
        SmithingRecipes(x, 1) = "Fire,Iron Ingot x2,Steel Ingot x2,Ash Lumber,Lizard Skin"
        SmithingRecipes(x, 2) = "HQ: Claymore +1"
        SmithingRecipes(x, 3) = "32"
        x += 1

        'padded cap
        SmithingRecipes(x, 0) = "Padded Cap"
        ' The two Padded Cap rows spell the HQ outcome as "Strong Cap" here and "Strong cap" at
        ' level 39, so a case-sensitive string compare treats them as different names.
        SmithingRecipes(x, 1) = "Light,Rusty Cap"
        SmithingRecipes(x, 2) = "HQ: Strong Cap"
        SmithingRecipes(x, 3) = "34"
        x += 1

        'targe
        SmithingRecipes(x, 0) = "Targe"
        SmithingRecipes(x, 1) = "Fire,Iron Sheet x2,Holly Lumber"
        SmithingRecipes(x, 2) = "HQ: Targe +1"
        SmithingRecipes(x, 3) = "36"
        x += 1

        'steel sheet
        SmithingRecipes(x, 0) = "Steel Sheet"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "36"
        x += 1

        'iron scale mail
        SmithingRecipes(x, 0) = "Iron Scale Mail"
        SmithingRecipes(x, 1) = "Earth,Iron Scales x4,Leather Vest,Sheep Leather,Cotton Thread"
        SmithingRecipes(x, 2) = "HQ: Iron Scale Mail +1"
        SmithingRecipes(x, 3) = "37"
        x += 1

        'eisenschaller
        SmithingRecipes(x, 0) = "Eisenschaller"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Iron Sheet x2,Mercury,Sheep Leather,Silver Ingot"
        SmithingRecipes(x, 2) = "HQ: Kampfschaller"
        ' A question mark can take the place of a craft level, so the value in parentheses is not
        ' always numeric. Integer.Parse("?") throws FormatException, while Integer.TryParse
        ' returns False and leaves the result at 0.
        SmithingRecipes(x, 3) = "38, Goldsmithing (?)"
        x += 1

        'war pick
        SmithingRecipes(x, 0) = "War Pick"
        SmithingRecipes(x, 1) = "Fire,Ash Lumber,Steel Ingot"
        SmithingRecipes(x, 2) = "HQ: War Pick +1"
        SmithingRecipes(x, 3) = "38, Woodworking (6)"
        x += 1

        'padded cap warrior
        SmithingRecipes(x, 0) = "Padded Cap"
        SmithingRecipes(x, 1) = "Earth,Iron Sheet,Lizard Skin x2"
        SmithingRecipes(x, 2) = "HQ: Strong cap"
        SmithingRecipes(x, 3) = "39, Leathercraft (9)"
        x += 1

        'steel scales
        SmithingRecipes(x, 0) = "Steel Scales"
        SmithingRecipes(x, 1) = "Wind,Steel Sheet"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "40"
        x += 1

        'eisenschuhs
        SmithingRecipes(x, 0) = "Eisenschuhs"
        SmithingRecipes(x, 1) = "Fire,Mercury,Sheep Leather,Dhalmel Leather,Silver Ingot,Iron Sheet x2"
        SmithingRecipes(x, 2) = "HQ: Kampfschuhs"
        ' Two crafts, both with "?" for the level; code reading craft levels has to handle unknown
        ' values for each part on its own.
        SmithingRecipes(x, 3) = "41, Goldsmithing (?), Leathercraft (?)"
        x += 1

        'heavy axe
        SmithingRecipes(x, 0) = "Heavy Axe"
        SmithingRecipes(x, 1) = "Fire,Oak Lumber,Steel Ingot x3"
        SmithingRecipes(x, 2) = "HQ: Heavy Axe +1"
        SmithingRecipes(x, 3) = "41, Woodworking (?)"
        x += 1

        'iron mittens
        SmithingRecipes(x, 0) = "Iron Mittens"
        SmithingRecipes(x, 1) = "Earth,Lizard Skin,Iron Sheet"
        SmithingRecipes(x, 2) = "HQ: Iron Mittens +1"
        SmithingRecipes(x, 3) = "41, Leathercraft (10)"
        x += 1

        'lucent lance
        SmithingRecipes(x, 0) = "Lucent Lance"
        ' The inputs are two finished items, Lance and Lucent Steel, with no counts, and there is
        ' no HQ outcome.
        SmithingRecipes(x, 1) = "Fire,Lance,Lucent Steel"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "41"
        x += 1

        'mythril axe
        SmithingRecipes(x, 0) = "Mythril Axe"
        SmithingRecipes(x, 1) = "Fire,Chestnut Lumber,Mythril Ingot x2"
        SmithingRecipes(x, 2) = "HQ: Mythril Axe +1"
        SmithingRecipes(x, 3) = "41, Woodworking (?)"
        x += 1

        'mythril Claymore
        SmithingRecipes(x, 0) = "Mythril Claymore"
        SmithingRecipes(x, 1) = "Fire,Dhalmel Leather,Mythril Ingot x4,Holly Lumber"
        ' The HQ outcome "Fine Claymore" is a different name, and the level lists two crafts, both
        ' unknown.
        SmithingRecipes(x, 2) = "HQ: Fine Claymore"
        SmithingRecipes(x, 3) = "41, Woodworking (?), Leathercraft (?)"
        x += 1

        'mythril kukri
        SmithingRecipes(x, 0) = "Mythril Kukri"
        SmithingRecipes(x, 1) = "Fire,Raptor Skin,Mythril Ingot,Oak Lumber"
        SmithingRecipes(x, 2) = "HQ: Mythril Kukri +1"
        SmithingRecipes(x, 3) = "41"
        x += 1

        'tulwar
        SmithingRecipes(x, 0) = "Tulwar"
        SmithingRecipes(x, 1) = "Fire,Silver Ingot,Mythril Ingot x2"
        SmithingRecipes(x, 2) = "HQ: Tulwar +1"
        SmithingRecipes(x, 3) = "41"
        x += 1

        'two-handed Sword Monk
        SmithingRecipes(x, 0) = "Two-Handed Sword"
        SmithingRecipes(x, 1) = "Fire,Lizard Skin,Steel Ingot x5,Ash Lumber"
        SmithingRecipes(x, 2) = "HQ: Two-Handed Sword +1"
        SmithingRecipes(x, 3) = "41, Woodworking (?), Leathercraft (?)"
        x += 1

        'eisenhentzes
        SmithingRecipes(x, 0) = "Eisenhentzes"
        SmithingRecipes(x, 1) = "Fire,Leather Gloves x2,Mercury,Silver Ingot,Iron Sheet,Bronze Sheet"
        SmithingRecipes(x, 2) = "HQ: Kampfhentzes"
        SmithingRecipes(x, 3) = "42, Goldsmithing (?)"
        x += 1

        'falchion
        SmithingRecipes(x, 0) = "Falchion"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot x3,Iron Ingot"
        SmithingRecipes(x, 2) = "HQ: Falchion +1"
        SmithingRecipes(x, 3) = "42"
        x += 1

        'eisenbrust
        SmithingRecipes(x, 0) = "Eisenbrust"
        SmithingRecipes(x, 1) = "Fire,Mercury,Sheep Leather,Silver Ingot,Iron Sheet x2,Bronze Sheet x2"
        SmithingRecipes(x, 2) = "HQ: Kampfbrust"
        SmithingRecipes(x, 3) = "43, Goldsmithing (?), Leathercraft (?)"
        x += 1

        'leggings warrior
        SmithingRecipes(x, 0) = "Leggings"
        SmithingRecipes(x, 1) = "Earth,Lizard Skin x2,Iron Sheet x2"
        SmithingRecipes(x, 2) = "HQ: Leggings +1"
        SmithingRecipes(x, 3) = "43, Leathercraft (?)"
        x += 1

        'mythril knuckles
        SmithingRecipes(x, 0) = "Mythril Knuckles"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot,Mythril Sheet,Chestnut Lumber"
        SmithingRecipes(x, 2) = "HQ: Mythril Knuckles +1"
        SmithingRecipes(x, 3) = "43, Woodworking (?)"
        x += 1

        'shinobi yatamkatana
        SmithingRecipes(x, 0) = "Shinobi-gatana"
        ' A long list with one counted input (Copper Ingot x2) among single items; Tama-Hagane is
        ' listed as an input and shows up as an HQ outcome later in the table.
        SmithingRecipes(x, 1) = "Fire,Cotton Thread,Tama-Hagane,Lizard Skin,Copper Ingot x2,Elm Lumber,Iron Ingot"
        SmithingRecipes(x, 2) = "HQ: Shinobi-gatana +1"
        SmithingRecipes(x, 3) = "43, Woodworking (?), Leathercraft (?)"
        x += 1

        'juji shuriken
        SmithingRecipes(x, 0) = "Juji Shuriken x33"
        SmithingRecipes(x, 1) = "Wind,Iron Sheet,Steel Ingot"
        SmithingRecipes(x, 2) = "HQ1: Juji Shuriken x66,HQ2: Juji Shuriken x99"
        SmithingRecipes(x, 3) = "44"
        x += 1

        'mythril bolt heads
        SmithingRecipes(x, 0) = "Mythril Bolt Heads x6"
        SmithingRecipes(x, 1) = "Wind,Mythril Ingot"
        SmithingRecipes(x, 2) = "HQ1: Mythril Bolt Heads x8,HQ2: Mythril Bolt Heads x10,HQ3: Mythril Bolt Heads x12"
        SmithingRecipes(x, 3) = "44"
        x += 1

        'mythril rod
        SmithingRecipes(x, 0) = "Mythril Rod"
        SmithingRecipes(x, 1) = "Fire,Mythril Ingot x2,Steel Ingot"
        ' The numbered "HQ1:" prefix can stand alone with one tier, so the prefix does not show
        ' how many tiers follow; count the comma-separated entries instead.
        SmithingRecipes(x, 2) = "HQ1: Mythril Rod +1"
        SmithingRecipes(x, 3) = "44"
        x += 1

        'bastokan sword
        SmithingRecipes(x, 0) = "Bastokan Sword"
        ' The input is a finished item plus a Mythril Ingot, and the HQ outcome is another named
        ' item.
        SmithingRecipes(x, 1) = "Fire,Centurion's Sword,Mythril Ingot"
        SmithingRecipes(x, 2) = "HQ: Republic Sword"
        SmithingRecipes(x, 3) = "45"
        x += 1

        'hibari
        SmithingRecipes(x, 0) = "Hibari"
        SmithingRecipes(x, 1) = "Fire,Tama-Hagane,Lizard Skin"
        SmithingRecipes(x, 2) = "HQ: Hibari +1"
        SmithingRecipes(x, 3) = "45"
        x += 1

        'iron subligar
        SmithingRecipes(x, 0) = "Iron Subligar"
        SmithingRecipes(x, 1) = "Earth,Cotton Cloth,Lizard Skin,Iron Sheet"
        SmithingRecipes(x, 2) = "HQ: Iron Subligar +1"
        SmithingRecipes(x, 3) = "45, Leathercraft (12)"
        x += 1

        'mythril bolt
        SmithingRecipes(x, 0) = "Mythril Bolt"
        SmithingRecipes(x, 1) = "Wind,Chestnut Lumber,Mythril Ingot"
        ' HQ2 and HQ3 both give 99 here, so tier counts need not rise at every step and code must
        ' not expect them to.
        SmithingRecipes(x, 2) = "HQ1: Mythril Bolt x66,HQ2: Mythril Bolt x99,HQ3: Mythril Bolt x99"
        SmithingRecipes(x, 3) = "45, Woodworking (?)"
        x += 1

        'San d'Orian Mace
        SmithingRecipes(x, 0) = "San d'Orian Mace"
        SmithingRecipes(x, 1) = "Fire,Mythril Ingot,Royal Squire's Mace"
        SmithingRecipes(x, 2) = "HQ: Kingdom Mace"
        SmithingRecipes(x, 3) = "45"
        x += 1

        'bastokan greataxe
        SmithingRecipes(x, 0) = "Bastokan Greataxe"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot,Centurion's Axe"
        SmithingRecipes(x, 2) = "HQ: Republic Greataxe"
        SmithingRecipes(x, 3) = "46"
        x += 1

        'combatcaster's scimitar
        SmithingRecipes(x, 0) = "Combat Caster's Scimitar +1"
        SmithingRecipes(x, 1) = "Fire,Combat Caster's Scimitar,Mythril Ingot"
        SmithingRecipes(x, 2) = "HQ: Combat Caster's Scimitar +2"
        SmithingRecipes(x, 3) = "46"
        x += 1

        'hakenbuechse
        SmithingRecipes(x, 0) = "Hakenbuechse"
        SmithingRecipes(x, 1) = "Fire,Mahogany Lumber,Steel Ingot,Brass Ingot"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "46, Woodworking (46)"
        x += 1

        'maul
        SmithingRecipes(x, 0) = "Maul"
        SmithingRecipes(x, 1) = "Fire,Oak Lumber,Mythril Ingot x2"
        SmithingRecipes(x, 2) = "HQ: Maul +1"
        SmithingRecipes(x, 3) = "46"
        x += 1

        'Bastokan Axe
        SmithingRecipes(x, 0) = "Bastokan Axe"
        SmithingRecipes(x, 1) = "Fire,Legionnaire's Axe,Mythril Ingot"
        SmithingRecipes(x, 2) = "HQ: Republic Axe"
        SmithingRecipes(x, 3) = "47"
        x += 1

        'mythril pick
        SmithingRecipes(x, 0) = "Mythril Pick"
        SmithingRecipes(x, 1) = "Fire,Elm Lumber,Mythril Ingot"
        SmithingRecipes(x, 2) = "HQ: Mythril Pick +1"
        SmithingRecipes(x, 3) = "47, Woodworking (8)"
        x += 1

        'mythril claws
        SmithingRecipes(x, 0) = "Mythril Claws"
        SmithingRecipes(x, 1) = "Fire,Beetle Jaw,Mythril Ingot"
        SmithingRecipes(x, 2) = "HQ: Mythril Claws +1"
        SmithingRecipes(x, 3) = "48, Bonecraft (13)"
        x += 1

        'mythril scythe
        SmithingRecipes(x, 0) = "Mythril Scythe"
        SmithingRecipes(x, 1) = "Fire,Yew Lumber,Mythril Ingot x3,Grass Cloth"
        SmithingRecipes(x, 2) = "HQ: Mythril Scythe +1"
        SmithingRecipes(x, 3) = "48, Woodworking (?)"
        x += 1

        'nodachi
        SmithingRecipes(x, 0) = "Nodachi"
        SmithingRecipes(x, 1) = "Fire,Ash Lumber,Iron Ingot x2,Copper Ingot,Lizard Skin,Tama-Hagane x2,Cotton Thread"
        SmithingRecipes(x, 2) = "HQ: Nodachi +1"
        SmithingRecipes(x, 3) = "48, Woodworking (?), Leathercraft (?)"
        x += 1

        'Padded armor
        SmithingRecipes(x, 0) = "Padded Armor"
        SmithingRecipes(x, 1) = "Earth,Lizard Skin x2,Iron Sheet x3"
        SmithingRecipes(x, 2) = "HQ: Strong Harness"
        SmithingRecipes(x, 3) = "48, Leathercraft (12)"
        x += 1

        'arquebus
        SmithingRecipes(x, 0) = "Arquebus"
        SmithingRecipes(x, 1) = "Fire,Mahogany Lumber,Brass Ingot,Steel Ingot x2"
        SmithingRecipes(x, 2) = "HQ: Arquebus +1"
        SmithingRecipes(x, 3) = "49, Woodworking (?), Goldsmithing (?)"
        x += 1

        'gust claymore
        SmithingRecipes(x, 0) = "Gust Claymore"
        ' Claymore, the product of the level 32 row, is an input here, together with Tin Ingot
        ' from level 15 and Iron Sheet from level 22.
        SmithingRecipes(x, 1) = "Earth,Claymore,Tin Ingot,Iron Sheet"
        SmithingRecipes(x, 2) = "HQ: Gust Claymore +1"
        SmithingRecipes(x, 3) = "49"
        x += 1

        'kite shield
        SmithingRecipes(x, 0) = "Kite Shield"
        SmithingRecipes(x, 1) = "Earth,Ash Lumber,Darksteel Sheet,Iron Sheet x2"
        SmithingRecipes(x, 2) = "HQ: Kite Shield +1"
        SmithingRecipes(x, 3) = "49"
        x += 1

        'knight's sword
        SmithingRecipes(x, 0) = "Knight's Sword"
        SmithingRecipes(x, 1) = "Fire,Ram Leather,Mythril Ingot x3"
        SmithingRecipes(x, 2) = "HQ: Knight's Sword +1"
        SmithingRecipes(x, 3) = "49"
        x += 1

        'Steel visor
        SmithingRecipes(x, 0) = "Steel Visor"
        SmithingRecipes(x, 1) = "Wind,Iron Scales,Steel Sheet,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Steel Visor +1"
        SmithingRecipes(x, 3) = "49"
        x += 1

        'faussar
        SmithingRecipes(x, 0) = "Faussar"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot x4,Mythril Ingot x2,Mahogany Lumber,Lizard Skin"
        SmithingRecipes(x, 2) = "HQ: Faussar +1"
        ' Two crafts with known levels, Woodworking (40) and Leathercraft (12); this is the only
        ' row at main level 50.
        SmithingRecipes(x, 3) = "50, Woodworking (40), Leathercraft (12)"
        x += 1

        'bastokan hammer
        SmithingRecipes(x, 0) = "Bastokan Hammer"
        SmithingRecipes(x, 1) = "Fire,Decurion's Hammer"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "51"
        x += 1

        '(Pantherskin) Patas
        SmithingRecipes(x, 0) = "Patas"
        SmithingRecipes(x, 1) = "Fire,Carbon Fiber,Iron Sheet,Steel Ingot x2"
        SmithingRecipes(x, 2) = "HQ: Patas +1"
        SmithingRecipes(x, 3) = "51"
        x += 1

        '(Endoxis) Tabar
        SmithingRecipes(x, 0) = "Tabar"
        SmithingRecipes(x, 1) = "Fire,Mythril Ingot x3,Chestnut Lumber"
        SmithingRecipes(x, 2) = "HQ: Tabar +1"
        SmithingRecipes(x, 3) = "51, Woodworking (?)"
        x += 1

        'Smithing
        'darksteel ingot
        SmithingRecipes(x, 0) = "Darksteel Ingot"
        ' Darksteel Ingot appears twice, here from ores at level 52 and from nuggets at 53, in the
        ' same way as the Bronze and Iron Ingot pairs.
        SmithingRecipes(x, 1) = "Fire,Iron Ore x3,Darksteel Ore"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "52"
        x += 1

        'Greatsword
        SmithingRecipes(x, 0) = "Greatsword"
        SmithingRecipes(x, 1) = "Fire,Mythril Ingot x5,Holly Lumber,Dhalmel Leather"
        SmithingRecipes(x, 2) = "HQ: Greatsword +1"
        SmithingRecipes(x, 3) = "52, Woodworking (?), Leathercraft (?)"
        x += 1

        'Steel Finger Gauntlets
        SmithingRecipes(x, 0) = "Steel Finger Gauntlets"
        SmithingRecipes(x, 1) = "Earth,Steel Scales x2,Cotton Thread,Leather Gloves"
        SmithingRecipes(x, 2) = "HQ: Steel Finger Gauntlets +1"
        SmithingRecipes(x, 3) = "52"
        x += 1

        'darksteel ingot
        SmithingRecipes(x, 0) = "Darksteel Ingot"
        SmithingRecipes(x, 1) = "Fire,Darksteel Nugget x6,Darksteel Ore"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "53"
        x += 1

        'Darksteel Knife
        SmithingRecipes(x, 0) = "Darksteel Knife"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot,Oak Lumber"
        SmithingRecipes(x, 2) = "HQ: Darksteel Knife +1"
        SmithingRecipes(x, 3) = "53"
        x += 1

        'Gorget
        SmithingRecipes(x, 0) = "Gorget"
        SmithingRecipes(x, 1) = "Fire,Sheep Leather,Iron Sheet"
        SmithingRecipes(x, 2) = "HQ: Gorget +1"
        SmithingRecipes(x, 3) = "53"
        x += 1

        'Kodachi
        SmithingRecipes(x, 0) = "Kodachi"
        ' Kodachi is the input to the Reppu row at level 64, another chain that runs between rows
        ' of this table.
        SmithingRecipes(x, 1) = "Fire,Cotton Thread,Tama-Hagane,Mythril Ingot,Lizard Skin,Copper Ingot,Ash Lumber"
        SmithingRecipes(x, 2) = "HQ: Kodachi +1"
        SmithingRecipes(x, 3) = "53, Woodworking (?), Leathercraft (?)"
        x += 1

        'Uchigatana
        SmithingRecipes(x, 0) = "Uchigatana"
        SmithingRecipes(x, 1) = "Fire,Silk Thread,Tama-Hagane,Iron Ingot x2,Lizard Skin,Copper Ingot,Elm Lumber"
        SmithingRecipes(x, 2) = "HQ: Uchigatana +1"
        SmithingRecipes(x, 3) = "53, Woodworking (?), Leathercraft (?)"
        x += 1

        'broadsword
        SmithingRecipes(x, 0) = "Broadsword"
        SmithingRecipes(x, 1) = "Fire,Mythril Ingot x2,Lizard Skin"
        SmithingRecipes(x, 2) = "HQ: Broadsword +1"
        SmithingRecipes(x, 3) = "54"
        x += 1

        'cuisses warrior
        SmithingRecipes(x, 0) = "Cuisses"
        SmithingRecipes(x, 1) = "Fire,Iron Sheet x2,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Cuisses +1"
        SmithingRecipes(x, 3) = "54"
        x += 1

        'Darksteel Sword
        SmithingRecipes(x, 0) = "Darksteel Sword"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot x2,Raptor Skin"
        SmithingRecipes(x, 2) = "HQ: Darksteel Sword +1"
        SmithingRecipes(x, 3) = "54"
        x += 1

        'Smithing
        'tama-hagane
        SmithingRecipes(x, 0) = "Steel Ingot"
        SmithingRecipes(x, 1) = "Fire,Iron Sand x4,Bomb Ash x4"
        SmithingRecipes(x, 2) = "HQ: Tama-Hagane"
        SmithingRecipes(x, 3) = "54"
        x += 1

        'tanegashima
        SmithingRecipes(x, 0) = "Tanegashima"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot x2,Oak Lumber,Copper Ingot"
        SmithingRecipes(x, 2) = "HQ: Tanegashima +1"
        SmithingRecipes(x, 3) = "54"
        x += 1

        'darksteel sheet
        SmithingRecipes(x, 0) = "Darksteel Sheet"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "55"
        x += 1

        'kyofu
        SmithingRecipes(x, 0) = "Kyofu"
        SmithingRecipes(x, 1) = "Earth,Tin Ingot,Iron Sheet,Shinobi-gatana"
        SmithingRecipes(x, 2) = "HQ: Kyofu +1"
        SmithingRecipes(x, 3) = "55"
        x += 1

        'sallet
        SmithingRecipes(x, 0) = "Sallet"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Iron Sheet x2,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Sallet +1"
        SmithingRecipes(x, 3) = "55"
        x += 1

        'Steel Cuisses
        SmithingRecipes(x, 0) = "Steel Cuisses"
        SmithingRecipes(x, 1) = "Earth,Cotton Thread,Steel Scales x2,Leather Trousers"
        SmithingRecipes(x, 2) = "HQ: Steel Cuisses +1"
        SmithingRecipes(x, 3) = "55, Leathercraft (?)"
        x += 1

        'smithing
        'Steel Ingot
        SmithingRecipes(x, 0) = "Steel Ingot"
        SmithingRecipes(x, 1) = "Fire,Bomb Ash,Iron Sand x4,Cluster Ash"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "55"
        x += 1

        'smithing
        'steel ingot from steel nuggets
        SmithingRecipes(x, 0) = "Steel Ingot"
        SmithingRecipes(x, 1) = "Fire,Steel Nugget x6,Iron Ore"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "55"
        x += 1

        'Alumine Moufles
        SmithingRecipes(x, 0) = "Alumine Moufles"
        ' Chain Mittens, produced at level 31, is an input here. The HQ outcome is a different
        ' name with "Luisant" in place of "Alumine", as in the other Alumine rows.
        SmithingRecipes(x, 1) = "Earth,Chain Mittens,Aluminum Sheet,Darksteel Sheet"
        SmithingRecipes(x, 2) = "HQ: Luisant Moufles"
        SmithingRecipes(x, 3) = "56"
        x += 1

        'Combatcasters Axe
        SmithingRecipes(x, 0) = "Combat Caster's Axe +1"
        SmithingRecipes(x, 1) = "Fire,Combat Caster's Axe,Mythril Ingot"
        SmithingRecipes(x, 2) = "HQ: Combat Caster's Axe +2"
        SmithingRecipes(x, 3) = "56"
        x += 1

        'Darksteel Claws
        SmithingRecipes(x, 0) = "Darksteel Claws"
        SmithingRecipes(x, 1) = "Fire,Beetle Jaw,Darksteel Ingot"
        SmithingRecipes(x, 2) = "HQ: Darksteel Claws +1"
        SmithingRecipes(x, 3) = "56, Bonecraft (13)"
        x += 1

        'Plate Leggings
        SmithingRecipes(x, 0) = "Plate Leggings"
        SmithingRecipes(x, 1) = "Fire,Sheep Leather x2,Iron Sheet x3"
        SmithingRecipes(x, 2) = "HQ: Plate Leggings +1"
        SmithingRecipes(x, 3) = "56"
        x += 1

        'Smithing
        'Steel Greaves
        SmithingRecipes(x, 0) = "Steel Greaves"
        SmithingRecipes(x, 1) = "Earth,Leather Highboots,Cotton Thread,Steel Scales x2"
        SmithingRecipes(x, 2) = "HQ: Steel Greaves +1"
        SmithingRecipes(x, 3) = "56"
        x += 1

        'Alumine Solerets
        SmithingRecipes(x, 0) = "Alumine Solerets"
        SmithingRecipes(x, 1) = "Earth,Greaves,Aluminum Sheet,Darksteel Sheet"
        SmithingRecipes(x, 2) = "HQ: Luisant Solerets"
        SmithingRecipes(x, 3) = "57"
        x += 1

        'Gauntlets
        SmithingRecipes(x, 0) = "Gauntlets"
        SmithingRecipes(x, 1) = "Fire,Leather Gloves x2,Iron Sheet x2"
        SmithingRecipes(x, 2) = "HQ: Gauntlets +1"
        SmithingRecipes(x, 3) = "57"
        x += 1

        'hunting sword
        SmithingRecipes(x, 0) = "Hunting Sword"
        SmithingRecipes(x, 1) = "Fire,Dhalmel Leather,Mythril Ingot x3"
        SmithingRecipes(x, 2) = "HQ: War Sword"
        SmithingRecipes(x, 3) = "57"
        x += 1

        'Royal Swordsman's Blade
        SmithingRecipes(x, 0) = "Royal Swordsman's Blade +1"
        SmithingRecipes(x, 1) = "Fire,Royal Swordsman's Blade,Mythril Ingot"
        SmithingRecipes(x, 2) = "HQ: Royal Swordsman's Blade +2"
        SmithingRecipes(x, 3) = "57"
        x += 1

        '(Furia) Steel Scale Mail
        SmithingRecipes(x, 0) = "Steel Scale Mail"
        SmithingRecipes(x, 1) = "Earth,Steel Scales x4,Cotton Thread,Sheep Leather,Leather Vest"
        SmithingRecipes(x, 2) = "HQ: Steel Scale Mail +1"
        SmithingRecipes(x, 3) = "57"
        x += 1

        '(Orcish, female only) Breastplate
        SmithingRecipes(x, 0) = "Breastplate"
        SmithingRecipes(x, 1) = "Fire,Iron Sheet x4,Sheep Leather x2"
        SmithingRecipes(x, 2) = "HQ: Breastplate +1"
        SmithingRecipes(x, 3) = "58"
        x += 1

        '(Ifrit/Raptor) Darksteel Knuckles
        SmithingRecipes(x, 0) = "Darksteel Knuckles"
        SmithingRecipes(x, 1) = "Fire,Darksteel Sheet,Oak Lumber,Darksteel Ingot"
        SmithingRecipes(x, 2) = "HQ: Darksteel Knuckles +1"
        SmithingRecipes(x, 3) = "58, Woodworking (?)"
        x += 1

        '(Opoopo) Jindachi
        SmithingRecipes(x, 0) = "Jindachi"
        SmithingRecipes(x, 1) = "Fire,Raptor Skin,Cotton Thread,Ash Lumber,Tama-Hagane x2,Iron Ingot x2,Copper Ingot"
        SmithingRecipes(x, 2) = "HQ: Jindachi +1"
        SmithingRecipes(x, 3) = "58, Woodworking (?), Leathercraft (30)"
        x += 1

        'Darksteel Claymore
        SmithingRecipes(x, 0) = "Darksteel Claymore"
        SmithingRecipes(x, 1) = "Fire,Chestnut Lumber,Ram Leather,Darksteel Ingot x4"
        SmithingRecipes(x, 2) = "HQ: Darksteel Claymore +1"
        SmithingRecipes(x, 3) = "59, Woodworking (?), Leathercraft (?)"
        x += 1

        'Gust Sword
        SmithingRecipes(x, 0) = "Gust Sword"
        SmithingRecipes(x, 1) = "Earth,Greatsword,Steel Sheet,Tin Ingot"
        SmithingRecipes(x, 2) = "HQ: Gust Sword +1"
        SmithingRecipes(x, 3) = "59"
        x += 1

        'Schlaeger
        SmithingRecipes(x, 0) = "Schlaeger"
        SmithingRecipes(x, 1) = "Fire,Silver Ingot,Darksteel Ingot x2"
        SmithingRecipes(x, 2) = "HQ: Schlaeger +1"
        SmithingRecipes(x, 3) = "59, Goldsmithing (?)"
        x += 1

        'Scutum
        SmithingRecipes(x, 0) = "Scutum"
        SmithingRecipes(x, 1) = "Earth,Iron Sheet x2,Oak Lumber,Darksteel Sheet x2"
        SmithingRecipes(x, 2) = "HQ: Scutum +1"
        SmithingRecipes(x, 3) = "59"
        x += 1

        'Darksteel Falchion
        SmithingRecipes(x, 0) = "Darksteel Falchion"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot,Darksteel Ingot x3"
        SmithingRecipes(x, 2) = "HQ: Crescent Sword"
        SmithingRecipes(x, 3) = "60"
        x += 1

        'Iyo Scale
        SmithingRecipes(x, 0) = "Iyo Scale"
        SmithingRecipes(x, 1) = "Wind,Darksteel Sheet x2"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "60"
        x += 1

        'Alumine Brayettes
        SmithingRecipes(x, 0) = "Alumine Brayettes"
        SmithingRecipes(x, 1) = "Earth,Darksteel Chain,Aluminum Chain,Linen Cloth,Ram Leather x2"
        ' "HQ1:" again with one tier; the Leathercraft level is unknown.
        SmithingRecipes(x, 2) = "HQ1: Luisant Brayettes"
        SmithingRecipes(x, 3) = "61, Leathercraft (?)"
        x += 1

        'Darksteel Mace
        SmithingRecipes(x, 0) = "Darksteel Mace"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot x3"
        SmithingRecipes(x, 2) = "HQ: Darksteel Mace +1"
        SmithingRecipes(x, 3) = "61"
        x += 1

        'Mythril Zaghnal
        SmithingRecipes(x, 0) = "Mythril Zaghnal"
        SmithingRecipes(x, 1) = "Fire,Walnut Lumber,Mythril Ingot x2,Grass Cloth"
        SmithingRecipes(x, 2) = "HQ: Mythril Zaghnal +1"
        ' Craft parts are written both with a space before the parenthesis, as in "Woodworking
        ' (7)", and without one, as here. A parser should find the "(" rather than split on the
        ' space.
        SmithingRecipes(x, 3) = "61, Woodworking(19)"
        x += 1

        'Sai
        SmithingRecipes(x, 0) = "Sai"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot x2,Silver Thread,Habu Skin"
        SmithingRecipes(x, 2) = "HQ: Sai +1"
        SmithingRecipes(x, 3) = "61, Leathercraft(37)"
        x += 1

        'Alumine Salade
        SmithingRecipes(x, 0) = "Alumine Salade"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Darksteel Sheet,Aluminum Sheet,Darksteel Chain,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Luisant Salade"
        SmithingRecipes(x, 3) = "62, Goldsmithing (?)"
        x += 1

        'Darksteel Axe
        SmithingRecipes(x, 0) = "Darksteel Axe"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot x2,Oak Lumber"
        SmithingRecipes(x, 2) = "HQ: Darksteel Axe +1"
        SmithingRecipes(x, 3) = "62, Woodworking(?)"
        x += 1

        'Darksteel Bolt Heads
        SmithingRecipes(x, 0) = "Darksteel Bolt Heads x6"
        SmithingRecipes(x, 1) = "Wind,Darksteel Ingot"
        SmithingRecipes(x, 2) = "HQ1: Darksteel Bolt Heads x8,HQ2: Darksteel Bolt Heads x10,HQ3: Darksteel Bolt Heads x12"
        SmithingRecipes(x, 3) = "62"
        x += 1

        'darksteel sollerets
        SmithingRecipes(x, 0) = "Darksteel Sollerets"
        SmithingRecipes(x, 1) = "Earth,Greaves,Darksteel Sheet x2"
        SmithingRecipes(x, 2) = "HQ: Darksteel Sollerets +1"
        SmithingRecipes(x, 3) = "62"
        x += 1

        'Haidate
        SmithingRecipes(x, 0) = "Haidate"
        SmithingRecipes(x, 1) = "Earth,Iron Sheet x2,Silk Thread,Silk Cloth,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Haidate +1"
        SmithingRecipes(x, 3) = "62, Clothcraft (?)"
        x += 1

        'Steel Kilij
        SmithingRecipes(x, 0) = "Steel Kilij"
        ' Many different inputs in one entry, each single except Steel Ingot x2 and Aluminum Ingot
        ' x2, ten items in all after the Fire token.
        SmithingRecipes(x, 1) = "Fire,Steel Ingot x2,Aluminum Ingot x2,Rosewood Lumber,Amethyst,Ametrine,Karakul Leather"
        SmithingRecipes(x, 2) = "HQ: Steel Kilij +1"
        SmithingRecipes(x, 3) = "62, Goldsmithing (?), Woodworking (?)"
        x += 1

        'Tactician Magician's Espadon
        SmithingRecipes(x, 0) = "Tactician Magician's Espadon +1"
        SmithingRecipes(x, 1) = "Fire,Tactician Magician's Espadon,Mythril Ingot"
        SmithingRecipes(x, 2) = "HQ: Tactician Magician's Espadon +2"
        SmithingRecipes(x, 3) = "62"
        x += 1

        'Darksteel Baselard
        SmithingRecipes(x, 0) = "Darksteel Baselard"
        SmithingRecipes(x, 1) = "Fire,Mythril Ingot,Darksteel Ingot"
        SmithingRecipes(x, 2) = "HQ: Darksteel Baselard +1"
        SmithingRecipes(x, 3) = "63"
        x += 1

        'Smithing
        'darksteel chain
        SmithingRecipes(x, 0) = "Darksteel Chain"
        SmithingRecipes(x, 1) = "Earth,Darksteel Ingot x2"
        SmithingRecipes(x, 2) = "HQ1: Darksteel Chain x2,HQ2: Darksteel Chain x3,HQ3: Darksteel Chain x4"
        SmithingRecipes(x, 3) = "63"
        x += 1

        'darksteel chain3
        SmithingRecipes(x, 0) = "Darksteel Chain x3"
        ' The first token here is "Chainwork", and the element token Earth comes second, so
        ' reading token 0 as the element misreads this row. Mandrel is listed among the inputs;
        ' the product count x3 and HQ counts 6, 9, 12 are three times those of the Darksteel Chain
        ' row above it.
        SmithingRecipes(x, 1) = "Chainwork,Earth,Darksteel Ingot x6,Mandrel"
        SmithingRecipes(x, 2) = "HQ1: Darksteel Chain x6,HQ2: Darksteel Chain x9,HQ3: Darksteel Chain x12"
        SmithingRecipes(x, 3) = "63"
        x += 1

        'Sakurafubuki
        SmithingRecipes(x, 0) = "Sakurafubuki"
        ' Sakurafubuki is an input to Muketsu at level 73, and Muketsu is an input to Keppu at
        ' level 76, a three-step chain through this table.
        SmithingRecipes(x, 1) = "Fire,Elm Lumber,Copper Ingot,Cermet Chunk,Raptor Skin,Tama-Hagane,Silk Thread"
        SmithingRecipes(x, 2) = "HQ: Sakurafubuki +1"
        SmithingRecipes(x, 3) = "63, Alchemy(?), Woodworking(?)"
        x += 1

        'Alumine Haubert
        SmithingRecipes(x, 0) = "Alumine Haubert"
        SmithingRecipes(x, 1) = "Earth,Darksteel Sheet,Aluminum Sheet,Aluminum Ingot,Darksteel Chain x3,Velvet Cloth,Silk Cloth"
        SmithingRecipes(x, 2) = "HQ: Luisant Haubert"
        SmithingRecipes(x, 3) = "64, Goldsmithing(?), Clothcraft(?)"
        x += 1

        'Darksteel Bolt
        SmithingRecipes(x, 0) = "Darksteel Bolt x33"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot,Rosewood Lumber"
        SmithingRecipes(x, 2) = "HQ1: Darksteel Bolt x66,HQ2: Darksteel Bolt x99,HQ3: Darksteel Bolt x99"
        SmithingRecipes(x, 3) = "64, Woodworking(?)"
        x += 1

        'Darksteel Mufflers
        SmithingRecipes(x, 0) = "Darksteel Mufflers"
        SmithingRecipes(x, 1) = "Earth,Darksteel Sheet x2,Chain Mittens"
        SmithingRecipes(x, 2) = "HQ: Darksteel Mufflers +1"
        SmithingRecipes(x, 3) = "64"
        x += 1

        'Reppu
        SmithingRecipes(x, 0) = "Reppu"
        SmithingRecipes(x, 1) = "Earth,Tin Ingot,Steel Sheet,Kodachi"
        SmithingRecipes(x, 2) = "HQ: Reppu +1"
        SmithingRecipes(x, 3) = "64"
        x += 1

        'Sune-Ate
        SmithingRecipes(x, 0) = "Sune-Ate"
        SmithingRecipes(x, 1) = "Fire,Iron Sheet x2,Silk Thread,Silk Cloth,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Sune-Ate +1"
        SmithingRecipes(x, 3) = "64, Clothcraft(?)"
        x += 1

        'darksteel kukri
        SmithingRecipes(x, 0) = "Darksteel Kukri"
        SmithingRecipes(x, 1) = "Fire,Cockatrice Skin,Darksteel Ingot,Mahogany Lumber"
        SmithingRecipes(x, 2) = "HQ: Darksteel Kukri +1"
        SmithingRecipes(x, 3) = "65"
        x += 1

        'Jaridah Nails
        SmithingRecipes(x, 0) = "Jaridah Nails"
        SmithingRecipes(x, 1) = "Earth,Steel Sheet,Karakul Leather,Marid Leather,Marid Hair,Karakul Cloth"
        SmithingRecipes(x, 2) = "HQ: Akinji Nails"
        SmithingRecipes(x, 3) = "65, Leathercraft(?), Clothcraft(?)"
        x += 1

        'Manji Shuriken
        SmithingRecipes(x, 0) = "Manji Shuriken x33"
        SmithingRecipes(x, 1) = "Wind,Darksteel Sheet,Tama-Hagane"
        SmithingRecipes(x, 2) = "HQ1: Manji Shuriken x66,HQ2: Manji Shuriken x99,HQ3: Manji Shuriken x99"
        SmithingRecipes(x, 3) = "65"
        x += 1

        'Darksteel Breeches
        SmithingRecipes(x, 0) = "Darksteel Breeches"
        SmithingRecipes(x, 1) = "Earth,Darksteel Chain x2,Linen Cloth,Ram Leather x2"
        SmithingRecipes(x, 2) = "HQ: Darksteel Breeches +1"
        SmithingRecipes(x, 3) = "66, Leathercraft(27)"
        x += 1

        'Negoroshiki
        SmithingRecipes(x, 0) = "Negoroshiki"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Steel Ingot,Darksteel Ingot,Oak Lumber"
        SmithingRecipes(x, 2) = "HQ: Negoroshiki +1"
        SmithingRecipes(x, 3) = "66, Woodworking(?), Goldsmithing(?)"
        x += 1

        'Nodowa
        SmithingRecipes(x, 0) = "Nodowa"
        SmithingRecipes(x, 1) = "Earth,Iron Sheet,Silk Thread"
        SmithingRecipes(x, 2) = "HQ: Nodowa +1"
        SmithingRecipes(x, 3) = "66"
        x += 1

        'Bascinet
        SmithingRecipes(x, 0) = "Bascinet"
        SmithingRecipes(x, 1) = "Fire,Iron Sheet,Copper Ingot,Darksteel Chain,Darksteel Sheet,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Bascinet +1"
        SmithingRecipes(x, 3) = "67"
        x += 1

        'Kote
        SmithingRecipes(x, 0) = "Kote"
        SmithingRecipes(x, 1) = "Fire,Iron Chain x2,Iron Sheet x2,Silk Thread,Silk Cloth"
        SmithingRecipes(x, 2) = "HQ: Kote +1"
        SmithingRecipes(x, 3) = "67, Clothcraft(?)"
        x += 1

        'Royal Knight's Sollerets
        SmithingRecipes(x, 0) = "Royal Knight's Sollerets +1"
        SmithingRecipes(x, 1) = "Earth,Royal Knight's Sollerets,Darksteel Chain"
        SmithingRecipes(x, 2) = "HQ: Royal Knight's Sollerets +2"
        SmithingRecipes(x, 3) = "67"
        x += 1

        'Armor Plate II
        SmithingRecipes(x, 0) = "Armor Plate II x12"
        ' The product name contains "II" before the count, so removing a count must take only a
        ' trailing " x" followed by digits: "Armor Plate II x12" becomes "Armor Plate II" and 12.
        SmithingRecipes(x, 1) = "Fire,Darksteel Sheet x2,Steel Sheet,Carbon Fiber,Imperial Cermet"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "68, Alchemy(?)"
        x += 1

        'Darksteel Hexagun
        SmithingRecipes(x, 0) = "Darksteel Hexagun"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot,Steel Ingot,Silver Ingot,Ebony Lumber x2"
        SmithingRecipes(x, 2) = "HQ: Darksteel Hexagun +1"
        SmithingRecipes(x, 3) = "68, Woodworking(?), Goldsmithing(?)"
        x += 1

        'Darksteel Katars
        SmithingRecipes(x, 0) = "Darksteel Katars"
        SmithingRecipes(x, 1) = "Fire,Iron Sheet,Darksteel Ingot x2,Tiger Leather"
        SmithingRecipes(x, 2) = "HQ: Darksteel Katars +1"
        SmithingRecipes(x, 3) = "68"
        x += 1

        'Hara-Ate
        SmithingRecipes(x, 0) = "Hara-Ate"
        SmithingRecipes(x, 1) = "Fire,Iron Chain x2,Iron Sheet x3,Silk Thread,Silk Cloth,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Hara-Ate +1"
        SmithingRecipes(x, 3) = "68, Clothcraft(49)"
        x += 1

        'Jaridah Bazubands
        SmithingRecipes(x, 0) = "Jaridah Bazubands"
        SmithingRecipes(x, 1) = "Earth,Steel Sheet x2,Karakul Leather,Marid Hair,Mohbwa Cloth"
        SmithingRecipes(x, 2) = "HQ: Akinji Bazubands"
        SmithingRecipes(x, 3) = "68, Leathercraft(?), Clothcraft(?)"
        x += 1

        'Haubergeon
        SmithingRecipes(x, 0) = "Haubergeon"
        ' Damascus Ingot is an input with no row of its own in this table, which a chain lookup
        ' has to treat as a raw item.
        SmithingRecipes(x, 1) = "Earth,Darksteel Chain x3,Darksteel Sheet x2,Damascus Ingot,Velvet Cloth,Silk Cloth"
        SmithingRecipes(x, 2) = "HQ: Haubergeon +1"
        SmithingRecipes(x, 3) = "69, Clothcraft(38)"
        x += 1

        'Royal Knight's Mufflers
        SmithingRecipes(x, 0) = "Royal Knight's Mufflers +1"
        SmithingRecipes(x, 1) = "Earth,Royal Knight's Mufflers,Darksteel Chain"
        SmithingRecipes(x, 2) = "HQ: Royal Knight's Mufflers +2"
        SmithingRecipes(x, 3) = "69"
        x += 1

        'Zunari Kabuto
        SmithingRecipes(x, 0) = "Zunari Kabuto"
        SmithingRecipes(x, 1) = "Fire,Iron Sheet x2,Copper Ingot,Silk Thread,Silk Cloth"
        SmithingRecipes(x, 2) = "HQ: Zunari Kabuto +1"
        SmithingRecipes(x, 3) = "69, Clothcraft(34)"
        x += 1

        'Darksteel Buckler
        SmithingRecipes(x, 0) = "Darksteel Buckler"
        SmithingRecipes(x, 1) = "Fire,Walnut Lumber,Steel Ingot,Darksteel Sheet x2"
        SmithingRecipes(x, 2) = "HQ: Spiked Buckler"
        SmithingRecipes(x, 3) = "70"
        x += 1

        'Gust Tongue
        SmithingRecipes(x, 0) = "Gust Tongue"
        SmithingRecipes(x, 1) = "Earth,Tin Ingot,Darksteel Sheet,Flamberge"
        SmithingRecipes(x, 2) = "HQ: Gust Tongue +1"
        SmithingRecipes(x, 3) = "70"
        x += 1

        'Hien
        SmithingRecipes(x, 0) = "Hien"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot,Lizard Skin"
        SmithingRecipes(x, 2) = "HQ: Hien +1"
        SmithingRecipes(x, 3) = "70"
        x += 1

        'Odorous Knife
        SmithingRecipes(x, 0) = "Odorous Knife"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot,White Steel,Magnolia Lumber"
        SmithingRecipes(x, 2) = "HQ: Odorous Knife +1"
        SmithingRecipes(x, 3) = "70, Woodworking(?)"
        x += 1

        'Falsiam Vase
        SmithingRecipes(x, 0) = "Falsiam Vase"
        SmithingRecipes(x, 1) = "Fire,Mythril Ingot,Darksteel Ingot,Tin Ingot"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "71"
        x += 1

        'Ram-Dao
        SmithingRecipes(x, 0) = "Ram-Dao"
        SmithingRecipes(x, 1) = "Fire,Mahogany Lumber,Mythril Ingot x6,Raptor Skin"
        SmithingRecipes(x, 2) = "HQ: Ram-Dao +1"
        ' This level string has no spaces after its commas, so splitting on ", " would leave it
        ' whole; splitting on "," and trimming each part handles both forms.
        SmithingRecipes(x, 3) = "71,Woodworking(?),Leathercraft(?)"
        x += 1

        'Schwert
        SmithingRecipes(x, 0) = "Schwert"
        SmithingRecipes(x, 1) = "Fire,Cermet Chunk,Steel Ingot x2,Mythril Ingot,Moonstone"
        SmithingRecipes(x, 2) = "HQ: Schwert +1"
        SmithingRecipes(x, 3) = "71,Alchemy(56),Goldsmithing(?)"
        x += 1

        'Darksteel Cap
        SmithingRecipes(x, 0) = "Darksteel Cap"
        SmithingRecipes(x, 1) = "Earth,Darksteel Sheet,Tiger Leather x2"
        SmithingRecipes(x, 2) = "HQ: Darksteel Cap +1"
        SmithingRecipes(x, 3) = "72, Leathercraft(38)"
        x += 1

        'Darksteel Kris
        SmithingRecipes(x, 0) = "Darksteel Kris"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot,Darksteel Ingot,Painite"
        SmithingRecipes(x, 2) = "HQ: Darksteel Kris +1"
        SmithingRecipes(x, 3) = "72, Goldsmithing(?)"
        x += 1

        'Kilij
        SmithingRecipes(x, 0) = "Kilij"
        SmithingRecipes(x, 1) = "Fire,Mythril Ingot x2,Ebony Lumber,Gold Ingot x2,Lapis Lazuli,Turquoise,Marid Leather"
        SmithingRecipes(x, 2) = "HQ: Kilij +1"
        SmithingRecipes(x, 3) = "72, Woodworking(?), Goldsmithing(47)"
        x += 1

        'Darksteel Mittens
        SmithingRecipes(x, 0) = "Darksteel Mittens"
        SmithingRecipes(x, 1) = "Earth,Darksteel Sheet,Tiger Leather"
        SmithingRecipes(x, 2) = "HQ: Darksteel Mittens +1"
        SmithingRecipes(x, 3) = "73, Leathercraft(41)"
        x += 1

        'Darksteel Pick
        SmithingRecipes(x, 0) = "Darksteel Pick"
        SmithingRecipes(x, 1) = "Fire,Elm Lumber,Darksteel Ingot"
        SmithingRecipes(x, 2) = "HQ: Darksteel Pick +1"
        SmithingRecipes(x, 3) = "73, Woodworking(?)"
        x += 1

        'Muketsu
        SmithingRecipes(x, 0) = "Muketsu"
        ' Two inputs, one of them the Sakurafubuki product from level 63.
        SmithingRecipes(x, 1) = "Fire,Steel Ingot,Sakurafubuki"
        SmithingRecipes(x, 2) = "HQ: Muketsu +1"
        SmithingRecipes(x, 3) = "73"
        x += 1

        'Dark Bronze Ingot
        SmithingRecipes(x, 0) = "Dark Bronze Ingot"
        SmithingRecipes(x, 1) = "Fire,Copper Ore x2,Tin Ore,Darksteel Ore"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "74"
        x += 1

        'Darksteel Subligar
        SmithingRecipes(x, 0) = "Darksteel Subligar"
        SmithingRecipes(x, 1) = "Earth,Darksteel Sheet,Linen Cloth,Tiger Leather"
        SmithingRecipes(x, 2) = "HQ: Darksteel Subligar +1"
        SmithingRecipes(x, 3) = "74, Leathercraft(42)"
        x += 1

        'Kabutowari
        SmithingRecipes(x, 0) = "Kabutowari"
        SmithingRecipes(x, 1) = "Fire,Elm Lumber,Copper Ingot,Darksteel Ingot,Raptor Skin,Tama-Hagane,Cotton Thread"
        SmithingRecipes(x, 2) = "HQ: Kabutowari +1"
        SmithingRecipes(x, 3) = "74, Woodworking(?), Leathercraft(40)"
        x += 1

        'Kheten
        SmithingRecipes(x, 0) = "Kheten"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot x2,Darksteel Ingot,Rosewood Lumber"
        SmithingRecipes(x, 2) = "HQ: Kheten +1"
        SmithingRecipes(x, 3) = "74, Woodworking(?)"
        x += 1

        'dark bronze sheet
        SmithingRecipes(x, 0) = "Dark Bronze Sheet x6"
        ' The first token is "Sheeting" and the element Fire comes second; Workshop Anvil is
        ' listed with the inputs. A single-sheet Dark Bronze Sheet row follows at the same level
        ' 75.
        SmithingRecipes(x, 1) = "Sheeting,Fire,Dark Bronze Ingot x6,Workshop Anvil"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "75"
        x += 1

        'dark bronze sheet
        SmithingRecipes(x, 0) = "Dark Bronze Sheet"
        SmithingRecipes(x, 1) = "Fire,Dark Bronze Ingot"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "75"
        x += 1

        'Darksteel Leggings
        SmithingRecipes(x, 0) = "Darksteel Leggings"
        SmithingRecipes(x, 1) = "Earth,Darksteel Sheet x2,Tiger Leather x2"
        SmithingRecipes(x, 2) = "HQ: Darksteel Leggings +1"
        SmithingRecipes(x, 3) = "75, Leathercraft(?)"
        x += 1

        'Darksteel Voulge
        SmithingRecipes(x, 0) = "Darksteel Voulge"
        SmithingRecipes(x, 1) = "Fire,Brass Ingot,Darksteel Ingot x2,Ebony Lumber,Gold Ingot"
        SmithingRecipes(x, 2) = "HQ: Darksteel Voulge +1"
        SmithingRecipes(x, 3) = "75, Goldsmithing(?), Woodworking(?)"
        x += 1

        'Keppu
        SmithingRecipes(x, 0) = "Keppu"
        SmithingRecipes(x, 1) = "Fire,Tin Ingot,Darksteel Sheet,Muketsu"
        SmithingRecipes(x, 2) = "HQ: Keppu +1"
        SmithingRecipes(x, 3) = "76"
        x += 1

        'Mikazuki
        SmithingRecipes(x, 0) = "Mikazuki"
        SmithingRecipes(x, 1) = "Fire,Ash Lumber,Copper Ingot,Lizard Skin,Mythril Ingot x3,Tama-Hagane,Cotton Thread"
        SmithingRecipes(x, 2) = "HQ: Mikazuki +1"
        SmithingRecipes(x, 3) = "76, Woodworking(?), Leathercraft(?)"
        x += 1

        'Bastard Sword
        SmithingRecipes(x, 0) = "Bastard Sword"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot x3,Ram Leather"
        SmithingRecipes(x, 2) = "HQ: Bastard Sword +1"
        SmithingRecipes(x, 3) = "77"
        x += 1

        'Darksteel Rod
        SmithingRecipes(x, 0) = "Darksteel Rod"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot,Darksteel Ingot x2"
        SmithingRecipes(x, 2) = "HQ: Darksteel Rod +1"
        SmithingRecipes(x, 3) = "77"
        x += 1

        'Hexagun
        SmithingRecipes(x, 0) = "Hexagun"
        ' "HQ1:" with one tier again, and Gold Ingot plus Mercury among seven inputs.
        SmithingRecipes(x, 1) = "Fire,Steel Ingot,Darksteel Ingot,Walnut Lumber,Bloodwood Lumber,Gold Ingot,Mercury"
        SmithingRecipes(x, 2) = "HQ1: Hexagun +1"
        SmithingRecipes(x, 3) = "77, Woodworking(?), Goldsmithing(?)"
        x += 1

        'Darksteel Harness
        SmithingRecipes(x, 0) = "Darksteel Harness"
        SmithingRecipes(x, 1) = "Earth,Darksteel Sheet x3,Tiger Leather x2"
        SmithingRecipes(x, 2) = "HQ: Darksteel Harness +1"
        SmithingRecipes(x, 3) = "78, Leathercraft(?)"
        x += 1

        'Darksteel Scythe
        SmithingRecipes(x, 0) = "Darksteel Scythe"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot x3,Yew Lumber,Grass Cloth"
        SmithingRecipes(x, 2) = "HQ: Darksteel Scythe +1"
        SmithingRecipes(x, 3) = "78, Woodworking(?)"
        x += 1

        'Darksteel Falx
        SmithingRecipes(x, 0) = "Darksteel Falx"
        SmithingRecipes(x, 1) = "Fire,Mythril Ingot,Darksteel Ingot x3,Ebony Lumber,Black Pearl,Buffalo Leather"
        SmithingRecipes(x, 2) = "HQ: Darksteel Falx +1"
        SmithingRecipes(x, 3) = "79, Goldsmithing(?), Woodworking(40)"
        x += 1

        'Karimata Arrowheads
        SmithingRecipes(x, 0) = "Karimata Arrowheads x6"
        SmithingRecipes(x, 1) = "Wind,Iron Ingot,Tama-Hagane"
        SmithingRecipes(x, 2) = "HQ1: Karimata Arrowheads x8,HQ2: Karimata Arrowheads x10,HQ3: Karimata Arrowheads x12"
        SmithingRecipes(x, 3) = "79"
        x += 1

        'Matchlock Gun
        SmithingRecipes(x, 0) = "Matchlock Gun"
        SmithingRecipes(x, 1) = "Fire,Walnut Lumber,Steel Ingot,Darksteel Ingot,Brass Ingot"
        SmithingRecipes(x, 2) = "HQ: Matchlock Gun +1"
        ' The Goldsmithing level is known (27) while the Woodworking level is "?", so known and
        ' unknown craft levels can mix within one level string.
        SmithingRecipes(x, 3) = "79, Woodworking(?), Goldsmithing(27)"
        x += 1

        'Dark Amood
        SmithingRecipes(x, 0) = "Dark Amood"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot x2,Darksteel Ingot x2,Ebony Lumber,Silver Ingot,Garnet,Moblumin Ingot"
        SmithingRecipes(x, 2) = "HQ: Dark Amood +1"
        SmithingRecipes(x, 3) = "80, Woodworking(?), Goldsmithing(?)"
        x += 1

        'Holy Breastplate
        SmithingRecipes(x, 0) = "Holy Breastplate"
        SmithingRecipes(x, 1) = "Earth,Darksteel Sheet,Blessed Mythril Sheet x3,Silver Ingot,Sheep Leather,Ram Leather x2"
        SmithingRecipes(x, 2) = "HQ: Divine Breastplate"
        SmithingRecipes(x, 3) = "80, Leathercraft(?), Goldsmithing(?)"
        x += 1

        'Katzbalger
        SmithingRecipes(x, 0) = "Katzbalger"
        ' Broadsword, the product of the level 54 row, is an input here.
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot,Broadsword,Raptor Skin"
        SmithingRecipes(x, 2) = "HQ: Katzbalger +1"
        SmithingRecipes(x, 3) = "80"
        x += 1

        'Darksteel Cuisses
        SmithingRecipes(x, 0) = "Darksteel Cuisses"
        SmithingRecipes(x, 1) = "Fire,Darksteel Sheet x2,Ram Leather"
        SmithingRecipes(x, 2) = "HQ: Darksteel Cuisses +1"
        SmithingRecipes(x, 3) = "81"
        x += 1

        'Darksteel Gorget
        SmithingRecipes(x, 0) = "Darksteel Gorget"
        SmithingRecipes(x, 1) = "Fire,Darksteel Sheet,Ram Leather"
        SmithingRecipes(x, 2) = "HQ: Darksteel Gorget +1"
        SmithingRecipes(x, 3) = "81"
        x += 1

        'Zweihander
        SmithingRecipes(x, 0) = "Zweihander"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot x4,Chestnut Lumber,Mythril Ingot,Ram Leather"
        SmithingRecipes(x, 2) = "HQ: Zweihander +1"
        SmithingRecipes(x, 3) = "81, Woodworking(?), Leathercraft(?)"
        x += 1

        'Darksteel Armet
        SmithingRecipes(x, 0) = "Darksteel Armet"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Gold Ingot,Darksteel Sheet x2,Mercury,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Darksteel Armet +1"
        SmithingRecipes(x, 3) = "82, Goldsmithing(51)"
        x += 1

        'Darksteel Kilij
        SmithingRecipes(x, 0) = "Darksteel Kilij"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot x2,Ebony Lumber,Platinum Ingot x2,Ruby,Garnet,Marid Leather"
        SmithingRecipes(x, 2) = "HQ: Darksteel Kilij +1"
        SmithingRecipes(x, 3) = "82, Woodworking(?), Goldsmithing(?)"
        x += 1

        'Darksteel Maul
        SmithingRecipes(x, 0) = "Darksteel Maul"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot x2,Mahogany Lumber"
        SmithingRecipes(x, 2) = "HQ: Darksteel Maul +1"
        SmithingRecipes(x, 3) = "82"
        x += 1

        'Troll Bronze Sheet
        SmithingRecipes(x, 0) = "Troll Bronze Sheet"
        ' Troll Bronze Ingot has no producing row in this table, but Troll Bronze Sheet is an
        ' input to Januwiyah at level 96.
        SmithingRecipes(x, 1) = "Fire,Troll Bronze Ingot"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "82"
        x += 1

        'Darksteel Nodowa
        SmithingRecipes(x, 0) = "Darksteel Nodowa"
        SmithingRecipes(x, 1) = "Earth,Darksteel Sheet,Silk Thread"
        SmithingRecipes(x, 2) = "HQ: Darksteel Nodowa +1"
        SmithingRecipes(x, 3) = "83"
        x += 1

        'Darksteel Tabar
        SmithingRecipes(x, 0) = "Darksteel Tabar"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot x3,Oak Lumber"
        SmithingRecipes(x, 2) = "HQ: Darksteel Tabar +1"
        SmithingRecipes(x, 3) = "83, Woodworking(?)"
        x += 1

        'Mythril Heart
        SmithingRecipes(x, 0) = "Mythril Heart"
        SmithingRecipes(x, 1) = "Fire,Mythril Ingot,Lockheart"
        SmithingRecipes(x, 2) = "HQ: Mythril Heart +1"
        SmithingRecipes(x, 3) = "83"
        x += 1

        'Thick Sollerets
        SmithingRecipes(x, 0) = "Thick Sollerets"
        SmithingRecipes(x, 1) = "Earth,Steel Sheet,Darksteel Sollerets"
        SmithingRecipes(x, 2) = "HQ: Thick Sollerets +1"
        SmithingRecipes(x, 3) = "83"
        x += 1

        'Windurstian Scythe
        SmithingRecipes(x, 0) = "Windurstian Scythe"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot,Mercenary Captain's Scythe"
        SmithingRecipes(x, 2) = "HQ: Federation Scythe"
        SmithingRecipes(x, 3) = "83"
        x += 1

        'Darksteel Sabatons
        SmithingRecipes(x, 0) = "Darksteel Sabatons"
        SmithingRecipes(x, 1) = "Fire,Gold Ingot,Darksteel Sheet x3,Mercury,Ram Leather x2"
        SmithingRecipes(x, 2) = "HQ: Darksteel Sabatons +1"
        SmithingRecipes(x, 3) = "84, Goldsmithing(54)"
        x += 1

        'Kotetsu
        SmithingRecipes(x, 0) = "Kotetsu +1"
        ' The product "Kotetsu +1" comes from the base Kotetsu plus other items, and the HQ
        ' outcome has a wholly different name.
        SmithingRecipes(x, 1) = "Fire,Iron Ingot,Kotetsu,Silver Thread,Rosewood Lumber"
        SmithingRecipes(x, 2) = "HQ: Shinkotetsu"
        SmithingRecipes(x, 3) = "84, Woodworking(?)"
        x += 1

        'Thick Mufflers
        SmithingRecipes(x, 0) = "Thick Mufflers"
        SmithingRecipes(x, 1) = "Earth,Darksteel Mufflers,Steel Sheet"
        SmithingRecipes(x, 2) = "HQ: Thick Mufflers +1"
        SmithingRecipes(x, 3) = "84"
        x += 1

        'Smithing
        'Adaman Sheet
        SmithingRecipes(x, 0) = "Adaman Sheet"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "85"
        x += 1

        'Smithing
        'adaman sheet X6
        SmithingRecipes(x, 0) = "Adaman Sheet x6"
        ' Another "Sheeting" row: the extra word precedes the element, six ingots give six sheets,
        ' and a single-sheet Adaman Sheet row sits just above at level 85.
        SmithingRecipes(x, 1) = "Sheeting,Fire,Adaman Ingot x6,Workshop Anvil"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "85"
        x += 1

        'Fuma Shuriken
        SmithingRecipes(x, 0) = "Fuma Shuriken x3"
        SmithingRecipes(x, 1) = "Wind,Gold Ingot,Mythril Sheet,Tama-Hagane,Mercury"
        SmithingRecipes(x, 2) = "HQ1: Fuma Shuriken x6,HQ2: Fuma Shuriken x9,HQ3: Fuma Shuriken x12"
        SmithingRecipes(x, 3) = "85, Goldsmithing(?)"
        x += 1

        'Musketeer Gun
        SmithingRecipes(x, 0) = "Musketeer Gun +1"
        SmithingRecipes(x, 1) = "Fire,Musketeer Gun,Darksteel Ingot"
        SmithingRecipes(x, 2) = "HQ: Musketeer Gun +2"
        SmithingRecipes(x, 3) = "85"
        x += 1

        'smithing
        'dark adaman
        SmithingRecipes(x, 0) = "Dark Adaman"
        ' Dark Adaman is a product with no "Ingot" in its name; it is the input of the Dark Adaman
        ' Sheet rows at level 89.
        SmithingRecipes(x, 1) = "Fire,Iron Ore,Darksteel Ore x2,Adaman Ore"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "86"
        x += 1

        'Darksteel Gauntlets
        SmithingRecipes(x, 0) = "Darksteel Gauntlets"
        SmithingRecipes(x, 1) = "Fire,Gold Ingot,Darksteel Sheet x2,Leather Gloves x2,Mercury"
        SmithingRecipes(x, 2) = "HQ: Darksteel Gauntlets +1"
        SmithingRecipes(x, 3) = "86, Goldsmithing(45)"
        x += 1

        'Thick Breeches
        SmithingRecipes(x, 0) = "Thick Breeches"
        SmithingRecipes(x, 1) = "Earth,Darksteel Breeches,Mythril Chain"
        SmithingRecipes(x, 2) = "HQ: Thick Breeches +1"
        SmithingRecipes(x, 3) = "86"
        x += 1

        'Celata
        SmithingRecipes(x, 0) = "Celata"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Steel Sheet,Darksteel Chain,Darksteel Sheet,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Celata +1"
        SmithingRecipes(x, 3) = "87"
        x += 1

        'Darksteel Cuirass
        SmithingRecipes(x, 0) = "Darksteel Cuirass"
        SmithingRecipes(x, 1) = "Fire,Gold Ingot,Darksteel Sheet x4,Mercury,Ram Leather x2"
        SmithingRecipes(x, 2) = "HQ: Darksteel Cuirass +1"
        SmithingRecipes(x, 3) = "87, Goldsmithing(49)"
        x += 1

        'Izayoi
        SmithingRecipes(x, 0) = "Izayoi"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Imperial Wootz Ingot,Elm Lumber,Rainbow Thread,Manta Leather,Aht Urhgan Brass Ingot"
        SmithingRecipes(x, 2) = "HQ: Izayoi +1"
        SmithingRecipes(x, 3) = "87, Goldsmithing(?), Woodworking(?)"
        x += 1

        'Rising Sun
        SmithingRecipes(x, 0) = "Rising Sun"
        SmithingRecipes(x, 1) = "Wind,Gold Ingot,Tama-Hagane,Mercury"
        SmithingRecipes(x, 2) = "HQ: Rising Sun +1"
        SmithingRecipes(x, 3) = "87, Goldsmithing(?)"
        x += 1

        'Colossal Axe
        SmithingRecipes(x, 0) = "Colossal Axe"
        SmithingRecipes(x, 1) = "Fire,Gigant Axe,Steel Ingot"
        SmithingRecipes(x, 2) = "HQ: Colossal Axe +1"
        SmithingRecipes(x, 3) = "88"
        x += 1

        'Hayabusa
        SmithingRecipes(x, 0) = "Hayabusa"
        SmithingRecipes(x, 1) = "Fire,Imperial Wootz Ingot,Manta Leather,Scintillant Ingot"
        SmithingRecipes(x, 2) = "HQ: Hayabusa +1"
        SmithingRecipes(x, 3) = "88, Goldsmithing(?)"
        x += 1

        'Heavy Darksteel Axe
        SmithingRecipes(x, 0) = "Heavy Darksteel Axe"
        SmithingRecipes(x, 1) = "Fire,Darksteel Ingot x3,Mahogany Lumber"
        SmithingRecipes(x, 2) = "HQ: Massive Darksteel Axe"
        SmithingRecipes(x, 3) = "88, Woodworking(31)"
        x += 1

        'Kanesada
        SmithingRecipes(x, 0) = "Kanesada +1"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot,Rosewood Lumber,Kanesada,Silver Thread"
        SmithingRecipes(x, 2) = "HQ: Shinkanesada"
        SmithingRecipes(x, 3) = "88, Woodworking(15)"
        x += 1

        'Dark Adaman Sheet
        SmithingRecipes(x, 0) = "Dark Adaman Sheet"
        SmithingRecipes(x, 1) = "Fire,Dark Adaman"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "89"
        x += 1

        'Smithing
        'dark adaman sheet X6
        SmithingRecipes(x, 0) = "Dark Adaman Sheet x6"
        ' The same six-for-six "Sheeting" pattern as the other sheet rows, with Workshop Anvil
        ' listed last among the inputs.
        SmithingRecipes(x, 1) = "Sheeting,Fire,Dark Adaman x6,Workshop Anvil"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "89"
        x += 1

        'Hauberk
        SmithingRecipes(x, 0) = "Hauberk"
        SmithingRecipes(x, 1) = "Earth,Steel Sheet,Darksteel Chain,Velvet Cloth,Haubergeon,Silk Cloth"
        SmithingRecipes(x, 2) = "HQ: Hauberk +1"
        SmithingRecipes(x, 3) = "89, Clothcraft(?)"
        x += 1

        'Hellfire
        SmithingRecipes(x, 0) = "Hellfire"
        SmithingRecipes(x, 1) = "Fire,Brass Ingot,Darksteel Ingot x2,Gold Ingot,Walnut Lumber"
        SmithingRecipes(x, 2) = "HQ: Hellfire +1"
        SmithingRecipes(x, 3) = "89, Woodworking(?), Goldsmithing(54)"
        x += 1

        'Zanbato
        SmithingRecipes(x, 0) = "Zanbato"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Iron Ingot,Darksteel Ingot x2,Tama-Hagane,Ash Lumber,Cotton Thread,Raptor Skin"
        SmithingRecipes(x, 2) = "HQ: Zanbato +1"
        SmithingRecipes(x, 3) = "89, Woodworking(?), Leathercraft(40)"
        x += 1

        'Smithing
        'adaman ingot
        SmithingRecipes(x, 0) = "Adaman Ingot"
        SmithingRecipes(x, 1) = "Fire,Adaman Ore x3,Iron Ore"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "90"
        x += 1

        'Flamberge
        SmithingRecipes(x, 0) = "Flamberge"
        SmithingRecipes(x, 1) = "Fire,Cockatrice Skin,Darksteel Ingot x6,Mahogany Lumber"
        SmithingRecipes(x, 2) = "HQ: Flamberge +1"
        SmithingRecipes(x, 3) = "90, Woodworking(?), Leathercraft(?)"
        x += 1

        'Frigid Core
        SmithingRecipes(x, 0) = "Frigid Core"
        ' "Metal Ensorcellment" is a two-word leading token before the element Fire. The four Core
        ' rows at level 90 differ only in their paired Anima input; the Cores are later inputs for
        ' Ponderous, Pealing, Furnace and Blizzard items.
        SmithingRecipes(x, 1) = "Metal Ensorcellment,Fire,Iron Ore,Adaman Ore x3,Ice Anima x2,Dark Anima"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "90"
        x += 1

        'General's Shield
        SmithingRecipes(x, 0) = "General's Shield"
        SmithingRecipes(x, 1) = "Fire,Gold Ingot,Darksteel Sheet x3,Platinum Sheet,Mythril Sheet,Mercury,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Admiral's Shield"
        SmithingRecipes(x, 3) = "90, Goldsmithing(60), Leathercraft(?)"
        x += 1

        'Inferno Core
        SmithingRecipes(x, 0) = "Inferno Core"
        SmithingRecipes(x, 1) = "Metal Ensorcellment,Fire,Iron Ore,Adaman Ore x3,Fire Anima x2,Dark Anima"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "90"
        x += 1

        'Luminous Core
        SmithingRecipes(x, 0) = "Luminous Core"
        SmithingRecipes(x, 1) = "Metal Ensorcellment,Fire,Iron Ore,Adaman Ore x3,Lightning Anima x2,Dark Anima"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "90"
        x += 1

        'Spirit Core
        SmithingRecipes(x, 0) = "Spirit Core"
        SmithingRecipes(x, 1) = "Metal Ensorcellment,Fire,Iron Ore,Adaman Ore x3,Earth Anima x2,Dark Anima"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "90"
        x += 1

        'Smithing
        'adaman ingot from adaman nuggets
        SmithingRecipes(x, 0) = "Adaman Ingot"
        SmithingRecipes(x, 1) = "Fire,Adaman Nugget x6,Adaman Ore"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "91"
        x += 1

        'Adaman Sainti
        SmithingRecipes(x, 0) = "Adaman Sainti"
        SmithingRecipes(x, 1) = "Fire,Brass Ingot,Adaman Ingot,Ebony Lumber,Gold Ingot x2,Mercury"
        SmithingRecipes(x, 2) = "HQ: Gem Sainti"
        SmithingRecipes(x, 3) = "91, Woodworking(?), Goldsmithing(?)"
        x += 1

        'Gully
        SmithingRecipes(x, 0) = "Gully"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot,Mahogany Lumber"
        SmithingRecipes(x, 2) = "HQ: Gully +1"
        SmithingRecipes(x, 3) = "91"
        x += 1

        'Jadagna
        SmithingRecipes(x, 0) = "Jadagna"
        ' An input name can end in "-1", as in "Jadagna -1"; like "+1" this belongs to the name
        ' and is not a count.
        SmithingRecipes(x, 1) = "Fire,Troll Bronze Ingot x2,Jadagna -1"
        SmithingRecipes(x, 2) = "HQ: Jadagna +1"
        SmithingRecipes(x, 3) = "91"
        x += 1

        'Koenigs Knuckles
        SmithingRecipes(x, 0) = "Koenigs Knuckles"
        SmithingRecipes(x, 1) = "Fire,Gold Ingot,Darksteel Sheet,Diamond Knuckles,Mercury"
        SmithingRecipes(x, 2) = "HQ: Kaiser Knuckles"
        SmithingRecipes(x, 3) = "91, Goldsmithing(?)"
        x += 1

        'Smithing
        'molybdenum ingot
        SmithingRecipes(x, 0) = "Molybdenum Ingot"
        SmithingRecipes(x, 1) = "Fire,Iron Ore x3,Molybdenum Ore"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "91"
        x += 1

        'Adaman Scales
        SmithingRecipes(x, 0) = "Adaman Scales"
        SmithingRecipes(x, 1) = "Wind,Adaman Sheet"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "92"
        x += 1

        'Cursed Breeches
        SmithingRecipes(x, 0) = "Cursed Breeches"
        SmithingRecipes(x, 1) = "Earth,Adaman Chain,Darksteel Chain,Linen Cloth,Tiger Leather x2"
        ' The HQ outcome ends in "-1"; the Cursed rows that follow use the same "-1" HQ pattern.
        SmithingRecipes(x, 2) = "HQ: Cursed Breeches -1"
        SmithingRecipes(x, 3) = "92, Leathercraft(?)"
        x += 1

        'Hachiman Jinpachi
        SmithingRecipes(x, 0) = "Hachiman Jinpachi"
        SmithingRecipes(x, 1) = "Wind,Steel Sheet,Adaman Chain,Silk Cloth,Urushi,Kejusu Satin"
        SmithingRecipes(x, 2) = "HQ: Hachiman Jinpachi +1"
        SmithingRecipes(x, 3) = "92, Clothcraft(?)"
        x += 1

        'Misericorde
        SmithingRecipes(x, 0) = "Misericorde"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot,Darksteel Ingot"
        SmithingRecipes(x, 2) = "HQ: Misericorde +1"
        SmithingRecipes(x, 3) = "92"
        x += 1

        'Smithing
        'molybdenum sheet X6
        SmithingRecipes(x, 0) = "Molybdenum Sheet x6"
        SmithingRecipes(x, 1) = "Sheeting,Fire,Molybdenum Ingot x6,Workshop Anvil"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "92"
        x += 1

        'Smithing
        'molybdenum sheet
        SmithingRecipes(x, 0) = "Molybdenum Sheet"
        SmithingRecipes(x, 1) = "Fire,Molybdenum Ingot"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "92"
        x += 1

        'Ponderous Gully
        SmithingRecipes(x, 0) = "Ponderous Gully"
        ' Gully comes from the level 91 row above and Spirit Core from level 90, so both inputs
        ' have their own rows earlier in the table.
        SmithingRecipes(x, 1) = "Fire,Spirit Core,Gully"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "92"
        x += 1

        'Black Cuisses
        SmithingRecipes(x, 0) = "Black Cuisses"
        SmithingRecipes(x, 1) = "Fire,Darksteel Sheet,Tiger Leather x2,Kunwu Sheet"
        SmithingRecipes(x, 2) = "HQ: Onyx Cuisses"
        SmithingRecipes(x, 3) = "93, Leathercraft(?)"
        x += 1

        'Cursed Sollerets
        SmithingRecipes(x, 0) = "Cursed Sollerets"
        SmithingRecipes(x, 1) = "Earth,Adaman Chain,Adaman Sheet,Thick Sollerets,Brass Ingot"
        SmithingRecipes(x, 2) = "HQ: Cursed Sollerets -1"
        SmithingRecipes(x, 3) = "93, Goldsmithing(?)"
        x += 1

        'Death Scythe
        SmithingRecipes(x, 0) = "Death Scythe"
        SmithingRecipes(x, 1) = "Fire,Steel Ingot,Darksteel Ingot x3,Yew Lumber,Grass Cloth,Fiend Blood"
        SmithingRecipes(x, 2) = "HQ: Death Scythe +1"
        SmithingRecipes(x, 3) = "93, Woodworking(?), Alchemy(59)"
        x += 1

        'Hachiman Kote
        SmithingRecipes(x, 0) = "Hachiman Kote"
        SmithingRecipes(x, 1) = "Fire,Darksteel Sheet x2,Darksteel Chain x2,Gold Ingot,Tiger Leather,Viridian Urushi"
        SmithingRecipes(x, 2) = "HQ: Hachiman Kote +1"
        SmithingRecipes(x, 3) = "93, Leathercraft(?)"
        x += 1

        'Nadziak
        SmithingRecipes(x, 0) = "Nadziak"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot,Gold Ingot,Oak Lumber,Mercury"
        SmithingRecipes(x, 2) = "HQ: Nadziak +1"
        SmithingRecipes(x, 3) = "93, Woodworking(?), Goldsmithing(?)"
        x += 1

        'Yasha Jinpachi
        SmithingRecipes(x, 0) = "Yasha Jinpachi"
        SmithingRecipes(x, 1) = "Wind,Darksteel Sheet,Darksteel Chain,Kejusu Satin x2"
        SmithingRecipes(x, 2) = "HQ: Yasha Jinpachi +1"
        SmithingRecipes(x, 3) = "93, Clothcraft(?)"
        x += 1

        'Smithing
        'adaman chain
        SmithingRecipes(x, 0) = "Adaman Chain"
        SmithingRecipes(x, 1) = "Earth,Adaman Ingot x2"
        SmithingRecipes(x, 2) = "HQ1: Adaman Chain x2,HQ2: Adaman Chain x3,HQ3: Adaman Chain x4"
        SmithingRecipes(x, 3) = "94"
        x += 1

        'Smithing
        'adaman chain x3
        SmithingRecipes(x, 0) = "Adaman Chain x3"
        ' Another Chainwork row, with Fire as the element where the Darksteel Chain x3 row uses
        ' Earth; the counts follow the same three-times pattern.
        SmithingRecipes(x, 1) = "Chainwork,Fire,Adaman Ingot x6,Mandrel"
        SmithingRecipes(x, 2) = "HQ1: Adaman Chain x6,HQ2: Adaman Chain x9,HQ3: Adaman Chain x12"
        SmithingRecipes(x, 3) = "94"
        x += 1

        'Adaman Kilij
        SmithingRecipes(x, 0) = "Adaman Kilij"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot x2,Ebony Lumber,Aquamarine,Deathstone,Marid Leather,Scintillant Ingot x2"
        SmithingRecipes(x, 2) = "HQ: Adaman Kilij +1"
        SmithingRecipes(x, 3) = "94, Goldsmithing(?), Woodworking(?)"
        x += 1

        'Anelace
        SmithingRecipes(x, 0) = "Anelace"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot x2,Gold Ingot,Cockatrice Skin,Mercury"
        SmithingRecipes(x, 2) = "HQ: Anelace +1"
        SmithingRecipes(x, 3) = "94"
        x += 1

        'Barone Manopolas
        SmithingRecipes(x, 0) = "Barone Manopolas"
        SmithingRecipes(x, 1) = "Earth,Adaman Sheet x2,Gold Ingot,Mercury,Buffalo Leather,Scarlet Linen x2"
        SmithingRecipes(x, 2) = "HQ: Conte Manopolas"
        SmithingRecipes(x, 3) = "94, Goldsmithing(?), Leathercraft(?)"
        x += 1

        'Black Sollerets
        SmithingRecipes(x, 0) = "Black Sollerets"
        ' A finished item, Tiger Ledelsens, is an input with no row of its own in this table.
        SmithingRecipes(x, 1) = "Fire,Darksteel Sheet x2,Kunwu Sheet,Tiger Ledelsens"
        SmithingRecipes(x, 2) = "HQ: Onyx Sollerets"
        SmithingRecipes(x, 3) = "94"
        x += 1

        'Cursed Mufflers
        SmithingRecipes(x, 0) = "Cursed Mufflers"
        SmithingRecipes(x, 1) = "Earth,Adaman Sheet,Thick Mufflers,Brass Ingot"
        SmithingRecipes(x, 2) = "HQ: Cursed Mufflers -1"
        SmithingRecipes(x, 3) = "94, Goldsmithing(?)"
        x += 1

        '*Barone Corazza - Calling Message L2
        SmithingRecipes(x, 0) = "Barone Corazza"
        ' Nine inputs after the Earth token, including Orichalcum Chain and Water Bead, none with
        ' a count.
        SmithingRecipes(x, 1) = "Earth,Darksteel Sheet,Molybdenum Sheet,Gold Ingot,Orichalcum Chain,Mercury,Water Bead,Buffalo Leather,Scarlet Linen"
        SmithingRecipes(x, 2) = "HQ: Conte Corazza"
        SmithingRecipes(x, 3) = "95, Goldsmithing(?), Leathercraft(?)"
        x += 1

        '*Bhuj - Calling Message L2
        SmithingRecipes(x, 0) = "Bhuj"
        SmithingRecipes(x, 1) = "Fire,Ebony Lumber,Gold Ingot,Steel Ingot,Darksteel Ingot x2,Mercury"
        SmithingRecipes(x, 2) = "HQ: Bhuj +1"
        SmithingRecipes(x, 3) = "95, Woodworking(?), Goldsmithing(44)"
        x += 1

        '*Black Gadlings - Calling Message L2
        SmithingRecipes(x, 0) = "Black Gadlings"
        SmithingRecipes(x, 1) = "Fire,Darksteel Sheet,Kunwu Sheet,Tiger Gloves"
        SmithingRecipes(x, 2) = "HQ: Onyx Gadlings"
        SmithingRecipes(x, 3) = "95"
        x += 1

        'Cursed Celata
        SmithingRecipes(x, 0) = "Cursed Celata"
        SmithingRecipes(x, 1) = "Fire,Adaman Chain,Adaman Sheet,Copper Ingot,Brass Sheet,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Cursed Celata -1"
        SmithingRecipes(x, 3) = "95, Goldsmithing(?)"
        x += 1

        'Hachiman Sune-Ate
        SmithingRecipes(x, 0) = "Hachiman Sune-Ate"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot,Darksteel Sheet x2,Gold Ingot,Rainbow Thread,Velvet Cloth,Tiger Leather,Mercury"
        SmithingRecipes(x, 2) = "HQ: Hachiman Sune-Ate +1"
        SmithingRecipes(x, 3) = "95, Goldsmithing(51), Clothcraft(?)"
        x += 1

        '*Ritter Shield - Calling Message L2
        SmithingRecipes(x, 0) = "Ritter Shield"
        SmithingRecipes(x, 1) = "Earth,Adaman Sheet x2,Ash Lumber,Brass Sheet,Sheep Leather"
        SmithingRecipes(x, 2) = "HQ: Ritter Shield +1"
        SmithingRecipes(x, 3) = "95, Goldsmithing(?)"
        x += 1

        '*Black Sallet - Calling Message L2
        SmithingRecipes(x, 0) = "Black Sallet"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Darksteel Sheet,Orichalcum Ingot,Sheep Leather,Kunwu Sheet"
        SmithingRecipes(x, 2) = "HQ1: Onyx Sallet"
        SmithingRecipes(x, 3) = "96, Goldsmithing(?)"
        x += 1

        'Cursed Hauberk
        SmithingRecipes(x, 0) = "Cursed Hauberk"
        SmithingRecipes(x, 1) = "Earth,Adaman Chain,Adaman Sheet,Hauberk,Gold Thread,Sheep Leather,Southern Pearl,Rainbow Cloth,Brass Ingot"
        SmithingRecipes(x, 2) = "HQ: Cursed Hauberk -1"
        SmithingRecipes(x, 3) = "96, Clothcraft(?), Goldsmithing(?)"
        x += 1

        'Hachiman Domaru
        SmithingRecipes(x, 0) = "Hachiman Domaru"
        SmithingRecipes(x, 1) = "Fire,Adaman Sheet,Darksteel Chain x2,Gold Thread,Tiger Leather,Viridian Urushi,Dark Scales x2"
        SmithingRecipes(x, 2) = "HQ: Hachiman Domaru +1"
        SmithingRecipes(x, 3) = "96, Leathercraft(?)"
        x += 1

        'Januwiyah
        SmithingRecipes(x, 0) = "Januwiyah"
        ' Two Troll Bronze Sheet plus the "-1" item give the plain Januwiyah, and HQ gives "+1".
        SmithingRecipes(x, 1) = "Earth,Troll Bronze Sheet x2,Januwiyah -1"
        SmithingRecipes(x, 2) = "HQ: Januwiyah +1"
        SmithingRecipes(x, 3) = "96"
        x += 1

        'Scepter
        SmithingRecipes(x, 0) = "Scepter"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot x2,Gold Ingot,Darksteel Ingot,Mercury"
        SmithingRecipes(x, 2) = "HQ: Scepter +1"
        SmithingRecipes(x, 3) = "96, Goldsmithing(?)"
        x += 1

        'Adaman Cuisses
        SmithingRecipes(x, 0) = "Adaman Cuisses"
        SmithingRecipes(x, 1) = "Fire,Adaman Sheet,Darksteel Sheet,Gold Ingot,Tiger Leather,Mercury"
        SmithingRecipes(x, 2) = "HQ: Gem Cuisses"
        SmithingRecipes(x, 3) = "97, Goldsmithing(?)"
        x += 1

        'Furnace Tabarzin
        SmithingRecipes(x, 0) = "Furnace Tabarzin"
        ' Tabarzin, an input here, is produced by a row at level 99 further down, so inputs can
        ' point forward in the table.
        SmithingRecipes(x, 1) = "Fire,Inferno Core,Tabarzin"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "97"
        x += 1

        '*Nagan - Calling Message L2
        SmithingRecipes(x, 0) = "Nagan"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot x6,Mahogany Lumber,Wyvern Skin"
        SmithingRecipes(x, 2) = "HQ: Nagan +1"
        SmithingRecipes(x, 3) = "97, Woodworking(?), Leathercraft(?)"
        x += 1

        'Pealing Anelace
        SmithingRecipes(x, 0) = "Pealing Anelace"
        SmithingRecipes(x, 1) = "Fire,Luminous Core,Anelace"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "97"
        x += 1

        'Pealing Buzdygan
        SmithingRecipes(x, 0) = "Pealing Buzdygan"
        SmithingRecipes(x, 1) = "Fire,Luminous Core,Buzdygan"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "97"
        x += 1

        'Plastron
        SmithingRecipes(x, 0) = "Plastron"
        SmithingRecipes(x, 1) = "Fire,Darksteel Sheet x2,Darksteel Chain,Orichalcum Ingot,Tiger Leather x2,Kunwu Iron Ingot,Kunwu Sheet"
        SmithingRecipes(x, 2) = "HQ: Plastron +1"
        SmithingRecipes(x, 3) = "97, Goldsmithing(?), Leathercraft(?)"
        x += 1

        'Ponderous Manoples
        SmithingRecipes(x, 0) = "Ponderous Manoples"
        SmithingRecipes(x, 1) = "Fire,Spirit Core,Manoples"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "97"
        x += 1

        'Relic Steel
        SmithingRecipes(x, 0) = "Relic Steel"
        ' Relic Iron x2 is the whole input list, and no row here produces Relic Iron.
        SmithingRecipes(x, 1) = "Fire,Relic Iron x2"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "97"
        x += 1

        'Adaman Barbuta
        SmithingRecipes(x, 0) = "Adaman Barbuta"
        SmithingRecipes(x, 1) = "Fire,Copper Ingot,Darksteel Sheet,Adaman Sheet,Gold Ingot,Sheep Leather,Mercury"
        SmithingRecipes(x, 2) = "HQ: Gem Barbuta"
        SmithingRecipes(x, 3) = "98, Goldsmithing(60)"
        x += 1

        'Buzdygan
        SmithingRecipes(x, 0) = "Buzdygan"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot x3,Gold Ingot,Mercury"
        SmithingRecipes(x, 2) = "HQ: Buzdygan +1"
        SmithingRecipes(x, 3) = "98, Goldsmithing(?)"
        x += 1

        'Kaskara
        SmithingRecipes(x, 0) = "Kaskara"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot x3,Bugard Leather"
        SmithingRecipes(x, 2) = "HQ: Kaskara +1"
        SmithingRecipes(x, 3) = "98"
        x += 1

        'Manoples
        SmithingRecipes(x, 0) = "Manoples"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot x2,Darksteel Sheet,Carbon Fiber"
        SmithingRecipes(x, 2) = "HQ: Manoples +1"
        SmithingRecipes(x, 3) = "98"
        x += 1

        'Blizzard Toporok
        SmithingRecipes(x, 0) = "Blizzard Toporok"
        ' Toporok is produced at level 99 in a row just below, and Frigid Core at level 90.
        SmithingRecipes(x, 1) = "Fire,Frigid Core,Toporok"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "99"
        x += 1

        'Smithing
        'imperial wootz ingot
        SmithingRecipes(x, 0) = "Imperial Wootz Ingot"
        ' Imperial Wootz Ingot is already an input at level 87 (Izayoi) and 88 (Hayabusa), before
        ' this row that produces it.
        SmithingRecipes(x, 1) = "Fire,Iron Ore,Khroma Ore x2,Wootz Ore"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "99"
        x += 1

        'Tabarzin
        SmithingRecipes(x, 0) = "Tabarzin"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot x2,Gold Ingot,Darksteel Ingot,Mahogany Lumber,Mercury"
        SmithingRecipes(x, 2) = "HQ: Tabarzin +1"
        SmithingRecipes(x, 3) = "99, Woodworking(?), Goldsmithing(?)"
        x += 1

        'Toporok
        SmithingRecipes(x, 0) = "Toporok"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot x3,Ebony Lumber,Gold Ingot,Painite x2,Mercury"
        SmithingRecipes(x, 2) = "HQ: Toporok +1"
        SmithingRecipes(x, 3) = "99, Woodworking(?), Goldsmithing(?)"
        x += 1

        'wootz ingot
        SmithingRecipes(x, 0) = "Wootz Ingot"
        ' Wootz Ore is an input both here and in the Imperial Wootz Ingot row above.
        SmithingRecipes(x, 1) = "Fire,Wootz Ore,Steel Ingot,Rosewood Lumber"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "99"
        x += 1

        'Adaman kris
        SmithingRecipes(x, 0) = "Adaman Kris"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot,Gold Ingot,Deathstone"
        SmithingRecipes(x, 2) = "HQ: Adaman Kris +1"
        SmithingRecipes(x, 3) = "100"
        x += 1

        'Adaman Sabatons
        SmithingRecipes(x, 0) = "Adaman Sabatons"
        SmithingRecipes(x, 1) = "Fire,Adaman Sheet,Darksteel Sheet x2,Gold Ingot,Tiger Leather x2,Mercury"
        SmithingRecipes(x, 2) = "HQ: Gem Sabatons"
        SmithingRecipes(x, 3) = "100, Goldsmithing(60)"
        x += 1

        'Butachi
        SmithingRecipes(x, 0) = "Butachi"
        SmithingRecipes(x, 1) = "Fire,Brass Ingot,Darksteel Ingot,Adaman Ingot x2,Tama-Hagane,Ancient Lumber,Cotton Thread,Manta Leather"
        SmithingRecipes(x, 2) = "HQ: Butachi +1"
        SmithingRecipes(x, 3) = "100, Woodworking(?), Leathercraft(?)"
        x += 1

        'Culverin
        SmithingRecipes(x, 0) = "Culverin"
        SmithingRecipes(x, 1) = "Fire,Adaman Ingot,Darksteel Ingot x2,Mahogany Lumber,Brass Ingot"
        SmithingRecipes(x, 2) = "HQ: Culverin +1"
        SmithingRecipes(x, 3) = "100, Woodworking(?), Goldsmithing(?)"
        x += 1

        '*Pealing Nagan - Calling Message L2
        SmithingRecipes(x, 0) = "Pealing Nagan"
        ' Nagan comes from the level 97 row, and the output has no HQ entry, like the other
        ' Core-based rows.
        SmithingRecipes(x, 1) = "Fire,Luminous Core,Nagan"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "100"
        x += 1

        'Adaman_Gauntlets
        SmithingRecipes(x, 0) = "Adaman Gauntlets"
        SmithingRecipes(x, 1) = "Fire,Leather Gloves x2,Adaman Sheet,Darksteel Sheet,Gold Ingot,Mercury"
        SmithingRecipes(x, 2) = "HQ: Gem Gauntlets"
        ' The leading level goes above 100 here (102, then 103), so code must not treat it as a
        ' two-digit field or cap it at 100.
        SmithingRecipes(x, 3) = "102, Goldsmithing(60)"
        x += 1

        'Adaman Cuirass
        SmithingRecipes(x, 0) = "Adaman Cuirass"
        SmithingRecipes(x, 1) = "Fire,Darksteel Sheet x2,Adaman Sheet x2,Gold Ingot,Tiger Leather x2,Mercury"
        SmithingRecipes(x, 2) = "HQ: Gem Cuirass"
        SmithingRecipes(x, 3) = "103, Goldsmithing(60)"
        x += 1

#Region "Desynthesis"

        'bronze ingot from bronze cap
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        ' Inside the Desynthesis region the four columns keep their places but carry other
        ' content: column 0 names the item received and ends in " (Desynthesis)", column 1 holds
        ' the element and the one item broken down, and column 2 lists HQ entries naming other
        ' items. #Region only groups lines in the editor, so x carries on from the last synthesis
        ' row.
        SmithingRecipes(x, 1) = "Lightning,Bronze Cap"
        ' HQ entries here name items other than the product, such as Sheep Leather, so they list
        ' different items per tier rather than larger counts of the same one.
        SmithingRecipes(x, 2) = "HQ1: Sheep Leather,HQ2: Bronze Ingot"
        SmithingRecipes(x, 3) = "4"
        x += 1

        'bronze ingot from bronze mittens
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        ' A single HQ entry naming a different item, with the plain "HQ:" prefix.
        SmithingRecipes(x, 1) = "Lightning,Bronze Mittens"
        SmithingRecipes(x, 2) = "HQ: Sheep Leather"
        SmithingRecipes(x, 3) = "5"
        x += 1

        'bronze ingot from bronze sword
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Bronze Sword"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "6"
        x += 1

        'bronze ingot from bronze leggings
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Bronze Leggings"
        ' Three tiers, mixing counts of the product's item with other items: HQ1 gives two Bronze
        ' Ingot, HQ2 and HQ3 one and two Sheep Leather.
        SmithingRecipes(x, 2) = "HQ1: Bronze Ingot x2,HQ2: Sheep Leather,HQ3: Sheep Leather x2"
        SmithingRecipes(x, 3) = "7"
        x += 1

        'bronze ingot from xiphos
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Xiphos"
        SmithingRecipes(x, 2) = "HQ: Giant Femur"
        SmithingRecipes(x, 3) = "8"
        x += 1

        'grass thread from bronze zaghnal
        SmithingRecipes(x, 0) = "Grass Thread x3 (Desynthesis)"
        ' The received item is not a metal; the name carries both a count and the suffix, "Grass
        ' Thread x3 (Desynthesis)", so removing the suffix first leaves "Grass Thread x3" for the
        ' count step.
        SmithingRecipes(x, 1) = "Lightning,Bronze Zaghnal"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "8"
        x += 1

        'bronze ingot from bronze subligar
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Bronze Subligar"
        SmithingRecipes(x, 2) = "HQ1: Grass Thread x3,HQ2: Sheep Leather"
        SmithingRecipes(x, 3) = "9"
        x += 1

        'bronze ingot from bronze mace
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Bronze Mace"
        SmithingRecipes(x, 2) = "HQ1: Bronze Ingot x2,HQ2: Bronze Ingot x3"
        SmithingRecipes(x, 3) = "10"
        x += 1

        'bronze ingot from Scale Finger Gauntlets
        SmithingRecipes(x, 0) = "Bronze Ingot x2 (Desynthesis)"
        ' Same order of parts: count, then " (Desynthesis)". Removing the suffix and then a
        ' trailing " x2" gives "Bronze Ingot" and 2.
        SmithingRecipes(x, 1) = "Lightning,Scale Finger Gauntlets"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "11"
        x += 1

        'bronze ingot from Bronze Rod
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Bronze Rod"
        SmithingRecipes(x, 2) = "HQ1: Bronze Ingot,HQ2: Bronze Ingot x2,HQ3: Copper Ingot"
        SmithingRecipes(x, 3) = "12"
        x += 1

        'Lauan Lumber from Light Axe
        SmithingRecipes(x, 0) = "Lauan Lumber (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Light Axe"
        ' Light Axe, the item broken down, has no synthesis row in this table, so the item in
        ' column 1 need not appear in column 0 anywhere.
        SmithingRecipes(x, 2) = "HQ1: Bronze Ingot,HQ2: Bronze Ingot x2,HQ3: Tourmaline"
        SmithingRecipes(x, 3) = "16"
        x += 1

        'Ash Lumber from Aspis
        SmithingRecipes(x, 0) = "Ash Lumber (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Aspis"
        SmithingRecipes(x, 2) = "HQ1: Bronze Ingot,HQ2: Bronze Ingot x2"
        SmithingRecipes(x, 3) = "18"
        x += 1

        'bronze Ingot from Goblin Mail
        SmithingRecipes(x, 0) = "Bronze Ingot x3 (Desynthesis)"
        ' Goblin Mail has two rows in this region: this one with Lightning gives ingots, and a
        ' later one with Wind gives sheets.
        SmithingRecipes(x, 1) = "Lightning,Goblin Mail"
        SmithingRecipes(x, 2) = "HQ1: Iron Ingot x2,HQ2: Steel Ingot"
        SmithingRecipes(x, 3) = "19"
        x += 1

        'bronze Ingot from Goblin Helm
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Goblin Helm"
        SmithingRecipes(x, 2) = "HQ1: Iron Ingot,HQ2: Steel Ingot"
        SmithingRecipes(x, 3) = "19"
        x += 1

        'bronze Sheet from Goblin Helm
        SmithingRecipes(x, 0) = "Bronze Sheet (Desynthesis)"
        ' Every Wind row in this region yields Bronze Sheet, while the rows for ingots and other
        ' items use Lightning; the same item (Goblin Helm, Goblin Mail, Quadav Helm and Backplate,
        ' Antican Pauldron) can appear once under each.
        SmithingRecipes(x, 1) = "Wind,Goblin Helm"
        SmithingRecipes(x, 2) = "HQ1: Iron Sheet,HQ2: Steel Ingot"
        SmithingRecipes(x, 3) = "20"
        x += 1

        'bronze Sheet from Goblin Mail
        SmithingRecipes(x, 0) = "Bronze Sheet x3 (Desynthesis)"
        SmithingRecipes(x, 1) = "Wind,Goblin Mail"
        SmithingRecipes(x, 2) = "HQ: Iron Sheet"
        SmithingRecipes(x, 3) = "21"
        x += 1

        'Steel Ingot from Scimitar
        SmithingRecipes(x, 0) = "Steel Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Scimitar"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "24"
        x += 1

        'Lizard Skin from Kunai
        SmithingRecipes(x, 0) = "Lizard Skin (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Kunai"
        ' The HQ1 entry names the same item as the product, and HQ2 names another one.
        SmithingRecipes(x, 2) = "HQ1: Lizard Skin,HQ2: Steel Ingot"
        SmithingRecipes(x, 3) = "25"
        x += 1

        'Iron Ingot from Iron Sword
        SmithingRecipes(x, 0) = "Iron Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Iron Sword"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "25"
        x += 1

        'Bronze Ingot from Spatha
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Spatha"
        SmithingRecipes(x, 2) = "HQ1: Bronze Ingot x2,HQ2: Bronze Ingot x3,HQ3: Bronze Ingot"
        SmithingRecipes(x, 3) = "25"
        x += 1

        'Iron Ingot from Long Sword
        SmithingRecipes(x, 0) = "Iron Ingot x2 (Desynthesis)"
        ' The item broken down is "Longsword", so matching column 1 against names in column 0 uses
        ' this exact spelling.
        SmithingRecipes(x, 1) = "Lightning,Longsword"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "27"
        x += 1

        'Ram Leather from Chain Mittens
        SmithingRecipes(x, 0) = "Ram Leather x2 (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Chain Mittens"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "31"
        x += 1

        'Ash Lumber from Claymore
        SmithingRecipes(x, 0) = "Ash Lumber (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Claymore"
        SmithingRecipes(x, 2) = "HQ1: Lizard Skin,HQ2: Iron Ingot x3,HQ3: Iron Ingot x4"
        SmithingRecipes(x, 3) = "32"
        x += 1

        'Sheep Leather from Iron Cuisses
        SmithingRecipes(x, 0) = "Sheep Leather (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Iron Cuisses"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "35"
        x += 1

        'Lizard Skin from Wakizashi
        SmithingRecipes(x, 0) = "Lizard Skin (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Wakizashi"
        SmithingRecipes(x, 2) = "HQ: Iron Ingot"
        SmithingRecipes(x, 3) = "36"
        x += 1

        'Iron Ingot from Padded Cap
        SmithingRecipes(x, 0) = "Iron Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Padded Cap"
        ' "HQ1:" with a single tier and a counted item, two Lizard Skin.
        SmithingRecipes(x, 2) = "HQ1: Lizard Skin x2"
        SmithingRecipes(x, 3) = "38"
        x += 1

        'Mythril Ingot from Mythril Kukri
        SmithingRecipes(x, 0) = "Mythril Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Mythril Kukri"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "42"
        x += 1

        'Oak Lumber from Maul
        SmithingRecipes(x, 0) = "Oak Lumber (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Maul"
        ' An HQ entry can give nuggets rather than ingots: six Mythril Nugget at HQ1 and two
        ' Mythril Ingot at HQ2.
        SmithingRecipes(x, 2) = "HQ1: Mythril Nugget x6,HQ2: Mythril Ingot x2"
        SmithingRecipes(x, 3) = "46"
        x += 1

        'bronze Ingot from Quadav Helm
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Quadav Helm"
        SmithingRecipes(x, 2) = "HQ1: Iron Ingot,HQ2: Steel Ingot"
        SmithingRecipes(x, 3) = "49"
        x += 1

        'Steel Ingot from Arquebus
        SmithingRecipes(x, 0) = "Steel Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Arquebus"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "50"
        x += 1

        'Bronze Sheet from Tonberry Lantern
        SmithingRecipes(x, 0) = "Bronze Sheet (Desynthesis)"
        SmithingRecipes(x, 1) = "Wind,Tonberry Lantern"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "51"
        x += 1

        'Animal Glue from Corrosive Claws?
        SmithingRecipes(x, 0) = "Animal Glue (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Corrosive Claws"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "51"
        x += 1

        'bronze Ingot from Quadav Backplate
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Quadav Backplate"
        SmithingRecipes(x, 2) = "HQ1: Iron Ingot,HQ2: Darksteel Ingot"
        SmithingRecipes(x, 3) = "51"
        x += 1

        'bronze Sheet from Quadav Helm
        SmithingRecipes(x, 0) = "Bronze Sheet (Desynthesis)"
        SmithingRecipes(x, 1) = "Wind,Quadav Helm"
        SmithingRecipes(x, 2) = "HQ1: Iron Sheet,HQ2: Steel Sheet"
        SmithingRecipes(x, 3) = "51"
        x += 1

        'bronze Sheet from Quadav Backplate
        SmithingRecipes(x, 0) = "Bronze Sheet (Desynthesis)"
        SmithingRecipes(x, 1) = "Wind,Quadav Backplate"
        SmithingRecipes(x, 2) = "HQ1: Iron Sheet,HQ2: Darksteel Sheet"
        SmithingRecipes(x, 3) = "53"
        x += 1

        'Mythril Nugget from Darksteel Baselard
        SmithingRecipes(x, 0) = "Mythril Nugget x4(Desynthesis)"
        ' Here the suffix follows the count with no space ("x4(Desynthesis)"), so code should
        ' remove "(Desynthesis)" and then trim before reading the " x4" count.
        SmithingRecipes(x, 1) = "Lightning,Darksteel Baselard"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "63"
        x += 1

        'bronze Ingot from Antican Pauldron
        SmithingRecipes(x, 0) = "Bronze Ingot x2 (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Antican Pauldron"
        SmithingRecipes(x, 2) = "HQ: Darksteel Ingot"
        SmithingRecipes(x, 3) = "76"
        x += 1

        '*bronze Sheet from Antican Pauldron
        SmithingRecipes(x, 0) = "Bronze Sheet x2  (Desynthesis)"
        ' Two spaces come before the suffix in this name; trimming after removing "(Desynthesis)"
        ' gives "Bronze Sheet x2" as in the other rows.
        SmithingRecipes(x, 1) = "Wind,Antican Pauldron"
        SmithingRecipes(x, 2) = "HQ: Darksteel Sheet"
        SmithingRecipes(x, 3) = "78"
        x += 1

        '*bronze Ingot from Cougar Baghnakhs
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Cougar Baghnakhs"
        SmithingRecipes(x, 2) = "None"
        ' The level column can be just "?", so even the leading level is not always a number;
        ' Integer.TryParse returns False here, and code ordering or filtering by level must decide
        ' where such rows go.
        SmithingRecipes(x, 3) = "?"
        x += 1

        'bronze Ingot from Royal Archer's Sword
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Royal Archer's Sword"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "?"
        x += 1

        'bronze Ingot from Legionnaire's Knuckles
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Legionnaire's Knuckles"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "?"
        x += 1

        'bronze Ingot from Goblin Cup
        SmithingRecipes(x, 0) = "Bronze Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Goblin Cup"
        SmithingRecipes(x, 2) = "None"
        SmithingRecipes(x, 3) = "?"
        x += 1

        'Silver Ingot from Curtana
        SmithingRecipes(x, 0) = "Silver Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Curtana"
        SmithingRecipes(x, 2) = "HQ: Mythril Nugget x6"
        ' The leading level and the craft level can both be unknown: "?, Goldsmithing (?)" splits
        ' into "?" and " Goldsmithing (?)".
        SmithingRecipes(x, 3) = "?, Goldsmithing (?)"
        x += 1

        'Chrysoberyl from kaiser_sword
        SmithingRecipes(x, 0) = "Chrysoberyl (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Kaiser Sword"
        ' The received item is a gem, and the HQ tiers give one and two Iron Ingot.
        SmithingRecipes(x, 2) = "HQ1: Iron Ingot,HQ2: Iron Ingot x2"
        SmithingRecipes(x, 3) = "?"
        x += 1

        'Iron Ingot from Plantreaper
        SmithingRecipes(x, 0) = "Iron Ingot (Desynthesis)"
        SmithingRecipes(x, 1) = "Lightning,Plantreaper"
        SmithingRecipes(x, 2) = "None"
        ' No increment follows this final row, so when the routine ends x holds this row's index
        ' rather than one past it. x is local and is discarded on return, so the number of rows
        ' filled is not kept anywhere by this routine.
        SmithingRecipes(x, 3) = "?"
#End Region
    End Sub
End Module
