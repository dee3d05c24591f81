Partial Module ffcRecipes

#Region "Index"
    ''' <summary>
    ''' Fills the module-level two-dimensional String array BonecraftRecipes with one row per recipe
    ''' in four columns: 0 is the product, 1 is the crystal and ingredients, 2 is the high-quality
    ''' results, and 3 is the skill requirements. Rows are written from index 0 upward through the
    ''' cursor i. Every block sets all four columns of row i, and every block except the last then
    ''' increments i. The array must already exist with room for every row and at least four
    ''' columns. Otherwise the first out-of-range write raises IndexOutOfRangeException, and the
    ''' rows after it are never filled.
    ''' </summary>
    Private Sub CreateBonecraftIndex()
        ' Row cursor. Because it starts at 0, a row's index equals the number of blocks written
        ' before it, so the Longbow block lands in row 0 and the first Shell Powder block in row
        ' 1.
        Dim i As Integer = 0

        ' Column 0 holds the product name. A count above one is appended as " xN", as in "Fish
        ' Scales x12". The desynthesis rows near the end append " (Desynthesis)", so the stored
        ' name is not always a bare item name.
        BonecraftRecipes(i, 0) = "Longbow"
        ' Column 1 is one comma-separated string with no space after the commas. The crystal
        ' element usually comes first, and quantities are written on the ingredient as " xN".
        ' Split on ",", this row gives five tokens (Wind, Coeurl Whisker, Linen Cloth, Ram Horn
        ' and Yew Lumber x2), which is four distinct materials and five pieces in all.
        BonecraftRecipes(i, 1) = "Wind,Coeurl Whisker,Linen Cloth,Ram Horn,Yew Lumber x2"
        ' Column 2 takes one of three shapes: the literal "None", a single "HQ: name", or tiered
        ' "HQ1: ...,HQ2: ...,HQ3: ..." entries joined by commas. This row uses the single form,
        ' naming a +1 variant of the product.
        BonecraftRecipes(i, 2) = "HQ: Longbow +1"
        ' Column 3 starts with the level figure the row is grouped by, optionally tagged " (Sub)".
        ' Any other crafts follow as "Craft (level)", joined by a comma and a space. Here it reads
        ' level 1 tagged Sub, then Woodworking at 17.
        BonecraftRecipes(i, 3) = "1 (Sub), Woodworking (17)"
        ' Advancing only after all four columns are set keeps a recipe within one row. Moving this
        ' increment above any of the assignments would push the remaining columns of the recipe
        ' into the next row and leave gaps in this one.
        i += 1

        'Skill 1
        BonecraftRecipes(i, 0) = "Shell Powder"
        ' Three Seashells make one Shell Powder. Another block further down also produces Shell
        ' Powder from Vongola Clams, so the column 0 name alone does not pick out a single row;
        ' the row index does.
        BonecraftRecipes(i, 1) = "Wind,Seashell x3"
        ' Tiered results use the same comma separator as the ingredient column, so splitting
        ' column 2 on "," yields one token per tier. Here there are three tokens, raising the
        ' yield from 1 to 2, 3 and 4.
        BonecraftRecipes(i, 2) = "HQ1: Shell Powder x2,HQ2: Shell Powder x3,HQ3: Shell Powder x4"
        BonecraftRecipes(i, 3) = "1"
        i += 1

        BonecraftRecipes(i, 0) = "Wailing Bone Chip"
        ' A key-item token such as "Bone Ensorcellment (Key Item)" is placed ahead of the crystal,
        ' so in rows like this one the crystal is the second token of column 1 rather than the
        ' first.
        BonecraftRecipes(i, 1) = "Bone Ensorcellment (Key Item),Wind,Bone Chip,Dark Anima,Earth Anima,Ice Anima"
        ' "None" is stored as ordinary text, not as Nothing or an empty string, so a row without a
        ' high-quality result still carries a readable value in column 2.
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "1"
        i += 1

        BonecraftRecipes(i, 0) = "Harpoon"
        BonecraftRecipes(i, 1) = "Wind,Ash Lumber,Grass Thread,Sheep Tooth"
        BonecraftRecipes(i, 2) = "HQ: Harpoon +1"
        ' The Sub tag sits directly after the level figure and before the first comma. Splitting
        ' column 3 on ", " therefore gives two parts here: "2 (Sub)" and "Woodworking (10)".
        BonecraftRecipes(i, 3) = "2 (Sub), Woodworking (10)"
        i += 1

        BonecraftRecipes(i, 0) = "Xiphos"
        ' Fire is the crystal here. Across this table Wind, Fire, Earth, Lightning, Dark and Water
        ' all occur as the crystal token, so it varies by recipe and cannot be inferred from
        ' anything else in the row.
        BonecraftRecipes(i, 1) = "Fire,Bronze Ingot x2,Giant Femur"
        BonecraftRecipes(i, 2) = "HQ: Xiphos +1"
        ' The Smithing requirement of 8 is kept in the same string as the leading level figure
        ' rather than in a column of its own, so reading it means splitting column 3.
        BonecraftRecipes(i, 3) = "2 (Sub), Smithing (8)"
        i += 1

        'Skill 3
        BonecraftRecipes(i, 0) = "Shell Earring"
        ' Shell Earring comes back near the end of this Sub as the input of the "Shell
        ' (Desynthesis)" row, which repeats the same level figure, 3.
        BonecraftRecipes(i, 1) = "Wind,Seashell x2"
        BonecraftRecipes(i, 2) = "HQ: Shell Earring +1"
        BonecraftRecipes(i, 3) = "3"
        i += 1

        'Skill 4
        BonecraftRecipes(i, 0) = "Bone Hairpin"
        ' Bone Hairpin is a product here and, a few blocks later, an ingredient of Eldritch Bone
        ' Hairpin. It is also the item taken apart in the "Bone Chip (Desynthesis)" row, which
        ' keeps level 4.
        BonecraftRecipes(i, 1) = "Wind,Bone Chip"
        BonecraftRecipes(i, 2) = "HQ: Bone Hairpin +1"
        BonecraftRecipes(i, 3) = "4"
        i += 1

        BonecraftRecipes(i, 0) = "Self Bow"
        BonecraftRecipes(i, 1) = "Wind,Cotton Cloth,Giant Femur,Grass Thread,Willow Lumber"
        BonecraftRecipes(i, 2) = "HQ: Self Bow +1"
        BonecraftRecipes(i, 3) = "5 (Sub), Woodworking (16)"
        i += 1

        'Skill 5
        BonecraftRecipes(i, 0) = "Shell Powder"
        ' Second Shell Powder row. It has the same product name and an identical tiered result
        ' string as the Seashell row, but different ingredients and the level figure 5 instead of
        ' 1.
        BonecraftRecipes(i, 1) = "Wind,Vongola Clam x2"
        BonecraftRecipes(i, 2) = "HQ1: Shell Powder x2,HQ2: Shell Powder x3,HQ3: Shell Powder x4"
        BonecraftRecipes(i, 3) = "5"
        i += 1

        ' The product count is part of the name, so one Gavial Fish yields twelve Fish Scales. The
        ' 'Skill lines are plain comments that group blocks for the reader; what the table
        ' actually holds for this row is "6" in column 3.
        BonecraftRecipes(i, 0) = "Fish Scales x12"
        BonecraftRecipes(i, 1) = "Lightning,Gavial Fish"
        ' High-quality tiers may name a different item from the base product, and their counts
        ' need not rise evenly. Here the tiers give 1, 2 and then 4 High-Quality Pugil Scales.
        BonecraftRecipes(i, 2) = "HQ1: High-Quality Pugil Scales,HQ2: High-Quality Pugil Scales x2,HQ3: High-Quality Pugil Scales x4"
        BonecraftRecipes(i, 3) = "6"
        i += 1

        'Skill 7
        BonecraftRecipes(i, 0) = "Eldritch Bone Hairpin"
        ' Ingredients can be products of earlier rows. Bone Hairpin and Wailing Bone Chip are both
        ' made above, so this row depends on two others in the same table.
        BonecraftRecipes(i, 1) = "Wind,Bone Hairpin,Wailing Bone Chip"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "7"
        i += 1

        BonecraftRecipes(i, 0) = "Power Bow"
        BonecraftRecipes(i, 1) = "Wind,Coeurl Whisker,Elm Lumber x2,Scorpion Claw,Wool Cloth"
        BonecraftRecipes(i, 2) = "HQ: Power Bow +1"
        BonecraftRecipes(i, 3) = "7 (Sub), Woodworking (28)"
        i += 1

        BonecraftRecipes(i, 0) = "Shell Ring"
        ' The Fish Scales listed here are the product of the Gavial Fish block just above, so a
        ' level-6 product feeds a level-7 recipe.
        BonecraftRecipes(i, 1) = "Wind,Fish Scales,Seashell"
        BonecraftRecipes(i, 2) = "HQ: Shell Ring +1"
        BonecraftRecipes(i, 3) = "7"
        i += 1

        'Skill 8
        BonecraftRecipes(i, 0) = "Claws"
        ' Claws, Mythril Claws and Darksteel Claws all take a Beetle Jaw. They differ only in the
        ' metal ingot and in the Smithing figure stored in column 3: 32, 48 and 56.
        BonecraftRecipes(i, 1) = "Fire,Beetle Jaw,Steel Ingot"
        BonecraftRecipes(i, 2) = "HQ: Claws +1"
        BonecraftRecipes(i, 3) = "8 (Sub), Smithing (32)"
        i += 1

        BonecraftRecipes(i, 0) = "Fly Lure"
        ' Earth crystal, a Clothcraft requirement of 30, and no high-quality result. This shows
        ' that a "(Sub)" row may still carry "None" in column 2.
        BonecraftRecipes(i, 1) = "Earth,Animal Glue,Bat Fang,Chocobo Feather"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "8 (Sub), Clothcraft (30)"
        i += 1

        BonecraftRecipes(i, 0) = "Wailing Shell"
        ' Wailing Shell is consumed two skill groups further down by Manashell Ring, together with
        ' Shell Ring.
        BonecraftRecipes(i, 1) = "Bone Ensorcellment (Key Item),Wind,Dark Anima,Earth Anima,Ice Anima,Seashell"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "8"
        i += 1

        'Skill 9
        BonecraftRecipes(i, 0) = "Bone Arrowheads x6"
        ' Two Bone Chips give six arrowheads. Each high-quality tier adds two more: 8, 10 and 12.
        BonecraftRecipes(i, 1) = "Wind,Bone Chip x2"
        BonecraftRecipes(i, 2) = "HQ1: Bone Arrowheads x8,HQ2: Bone Arrowheads x10,HQ3: Bone Arrowheads x12"
        BonecraftRecipes(i, 3) = "9"
        i += 1

        BonecraftRecipes(i, 0) = "Bone Arrowheads x18"
        ' Batch version of the block above. With the Filing key item and a Shagreen File, every
        ' material is tripled (Bone Chip x2 becomes x6) and every yield triples too: 6 becomes 18,
        ' and the tiers 8, 10, 12 become 24, 30, 36. The later Beetle, Fang, Horn, Scorpion,
        ' Armored, Demon and Marid Tusk arrowhead pairs follow the same pattern.
        BonecraftRecipes(i, 1) = "Filing (Key Item),Wind,Bone Chip x6,Shagreen File"
        BonecraftRecipes(i, 2) = "HQ1: Bone Arrowheads x24,HQ2: Bone Arrowheads x30,HQ3: Bone Arrowheads x36"
        BonecraftRecipes(i, 3) = "9"
        i += 1

        BonecraftRecipes(i, 0) = "Cat Baghnakhs"
        BonecraftRecipes(i, 1) = "Earth,Bone Chip x3,Bronze Sheet,Rabbit Hide"
        BonecraftRecipes(i, 2) = "HQ: Cat Baghnakhs +1"
        ' Here a second craft is listed without the Sub tag: "9, Smithing (3)" splits into the
        ' level figure 9 and Smithing (3). The "Rabbit Hide (Desynthesis)" row near the end stores
        ' exactly this string.
        BonecraftRecipes(i, 3) = "9, Smithing (3)"
        i += 1

        'Skill 10
        BonecraftRecipes(i, 0) = "Bone Arrow x33"
        ' Only two tiers exist here, so column 2 may hold fewer than three tiered entries. The
        ' base yield of 33 doubles to 66 at HQ1 and triples to 99 at HQ2.
        BonecraftRecipes(i, 1) = "Wind,Arrowwood Lumber,Bone Chip x3,Yagudo Feather x2"
        BonecraftRecipes(i, 2) = "HQ1: Bone Arrow x66,HQ2: Bone Arrow x99"
        BonecraftRecipes(i, 3) = "10, Woodworking (9)"
        i += 1

        BonecraftRecipes(i, 0) = "Manashell Ring"
        ' Consumes two earlier products, Shell Ring and Wailing Shell, in the same way that
        ' Eldritch Bone Hairpin combines a finished item with a Wailing material.
        BonecraftRecipes(i, 1) = "Wind,Shell Ring,Wailing Shell"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "10"
        i += 1

        'Skill 12
        BonecraftRecipes(i, 0) = "Bone Earring"
        BonecraftRecipes(i, 1) = "Wind,Bone Chip x2,Brass Ingot"
        BonecraftRecipes(i, 2) = "HQ: Bone Earring +1"
        BonecraftRecipes(i, 3) = "12, Goldsmithing (3)"
        i += 1

        'Skill 13
        BonecraftRecipes(i, 0) = "Gelatin"
        ' First of three Gelatin rows. The Bone Chip version and a Giant Femur version yielding
        ' four at base follow later, so the product name alone does not pick a single recipe.
        BonecraftRecipes(i, 1) = "Fire,Chicken Bone x2,Distilled Water"
        BonecraftRecipes(i, 2) = "HQ1: Gelatin x2,HQ2: Gelatin x3,HQ3: Gelatin x4"
        BonecraftRecipes(i, 3) = "13"
        i += 1

        BonecraftRecipes(i, 0) = "Mythril Claws"
        BonecraftRecipes(i, 1) = "Fire,Beetle Jaw,Mythril Ingot"
        BonecraftRecipes(i, 2) = "HQ: Mythril Claws +1"
        BonecraftRecipes(i, 3) = "13 (Sub), Smithing (48)"
        i += 1

        'Skill 14
        BonecraftRecipes(i, 0) = "Aht Urhgan Dart x8"
        ' Eight darts at base. The tiers go to 16, 20 and 24, so the first tier doubles the yield
        ' and each later tier adds four.
        BonecraftRecipes(i, 1) = "Wind,Animal Glue,Colibri Beak,Colibri Feather x2"
        BonecraftRecipes(i, 2) = "HQ1: Aht Urhgan Dart x16,HQ2: Aht Urhgan Dart x20,HQ3: Aht Urhgan Dart x24"
        BonecraftRecipes(i, 3) = "14 (Sub), Clothcraft (33)"
        i += 1

        BonecraftRecipes(i, 0) = "Cornette"
        BonecraftRecipes(i, 1) = "Wind,Bone Chip,Brass Ingot"
        ' Two tiers named by +1 and +2 suffixes instead of counts, with no HQ3 entry. This is the
        ' same two-tier form the Bone Arrow row uses with counts.
        BonecraftRecipes(i, 2) = "HQ1: Cornette +1,HQ2: Cornette +2"
        BonecraftRecipes(i, 3) = "14, Goldsmithing (14)"
        i += 1

        BonecraftRecipes(i, 0) = "Darksteel Claws"
        BonecraftRecipes(i, 1) = "Fire,Beetle Jaw,Darksteel Ingot"
        BonecraftRecipes(i, 2) = "HQ: Darksteel Claws +1"
        BonecraftRecipes(i, 3) = "14 (Sub), Smithing (56)"
        i += 1

        BonecraftRecipes(i, 0) = "Windurstian Baghnakhs"
        BonecraftRecipes(i, 1) = "Earth,Bone Chip,Freesword's Baghnakhs"
        ' The high-quality result can be a differently named item (Federation Baghnakhs here)
        ' rather than a +1 variant of the product.
        BonecraftRecipes(i, 2) = "HQ: Federation Baghnakhs"
        BonecraftRecipes(i, 3) = "14"
        i += 1

        'Skill 15
        BonecraftRecipes(i, 0) = "Battle Bow"
        BonecraftRecipes(i, 1) = "Wind,Chestnut Lumber x2,Coeurl Whisker,Scorpion Claw,Silk Cloth"
        BonecraftRecipes(i, 2) = "HQ: Battle Bow +1"
        BonecraftRecipes(i, 3) = "15 (Sub), Woodworking (48)"
        i += 1

        BonecraftRecipes(i, 0) = "Fang Necklace"
        ' Bat Fang x4, Black Tiger Fang, Bone Chip x2 and Grass Thread add up to eight pieces
        ' beside the crystal, spread over four distinct materials.
        BonecraftRecipes(i, 1) = "Earth,Bat Fang x4,Black Tiger Fang,Bone Chip x2,Grass Thread"
        BonecraftRecipes(i, 2) = "HQ: Spike Necklace"
        BonecraftRecipes(i, 3) = "15"
        i += 1

        BonecraftRecipes(i, 0) = "Great Bow"
        BonecraftRecipes(i, 1) = "Wind,Chestnut Lumber x2,Coeurl Whisker,Scorpion Claw,Velvet Cloth"
        BonecraftRecipes(i, 2) = "HQ: Great Bow +1"
        BonecraftRecipes(i, 3) = "15 (Sub), Woodworking (38)"
        i += 1

        BonecraftRecipes(i, 0) = "Vivio Femur"
        ' Bone Purification is a second key-item token, placed the same way as Bone Ensorcellment.
        ' Vivio Femur is consumed further down by Healing Harness.
        BonecraftRecipes(i, 1) = "Bone Purification (Key Item),Wind,Giant Femur,Light Anima,Water Anima,Wind Anima"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "15"
        i += 1

        'Skill 16
        BonecraftRecipes(i, 0) = "Cermet Claws"
        BonecraftRecipes(i, 1) = "Fire,Beetle Jaw,Cermet Chunk"
        BonecraftRecipes(i, 2) = "HQ: Cermet Claws +1"
        ' The other craft here is Alchemy at 63, well above the leading figure 16. The two levels
        ' in column 3 are independent numbers.
        BonecraftRecipes(i, 3) = "16 (Sub), Alchemy (63)"
        i += 1

        BonecraftRecipes(i, 0) = "Gelatin"
        ' Second Gelatin row. Bone Chip x4 replaces Chicken Bone x2, and the tiered result string
        ' is unchanged.
        BonecraftRecipes(i, 1) = "Fire,Bone Chip x4,Distilled Water"
        BonecraftRecipes(i, 2) = "HQ1: Gelatin x2,HQ2: Gelatin x3,HQ3: Gelatin x4"
        BonecraftRecipes(i, 3) = "16"
        i += 1

        'Skill 17
        BonecraftRecipes(i, 0) = "Bone Ring"
        BonecraftRecipes(i, 1) = "Wind,Bone Chip,Sheep Tooth"
        BonecraftRecipes(i, 2) = "HQ: Bone Ring +1"
        BonecraftRecipes(i, 3) = "17"
        i += 1

        'Skill 18
        BonecraftRecipes(i, 0) = "Bone Mask"
        BonecraftRecipes(i, 1) = "Earth,Bone Chip,Giant Femur,Sheep Leather"
        BonecraftRecipes(i, 2) = "HQ: Bone Mask +1"
        BonecraftRecipes(i, 3) = "18"
        i += 1

        BonecraftRecipes(i, 0) = "Pebble"
        ' Pebble is stored twice, once from Istiridye and once from Shall Shell. Both blocks carry
        ' "19" in column 3 although they sit under the Skill 18 label.
        BonecraftRecipes(i, 1) = "Wind,Istiridye"
        ' Here the tiers name different items rather than larger counts: Pearl at HQ1 and Black
        ' Pearl at HQ2.
        BonecraftRecipes(i, 2) = "HQ1: Pearl,HQ2: Black Pearl"
        BonecraftRecipes(i, 3) = "19"
        i += 1

        BonecraftRecipes(i, 0) = "Pebble"
        BonecraftRecipes(i, 1) = "Wind,Shall Shell"
        BonecraftRecipes(i, 2) = "HQ1: Pearl,HQ2: Black Pearl"
        BonecraftRecipes(i, 3) = "19"
        i += 1

        'Skill 20
        BonecraftRecipes(i, 0) = "Bone Mittens"
        BonecraftRecipes(i, 1) = "Earth,Bone Chip x2,Sheep Leather x2"
        BonecraftRecipes(i, 2) = "HQ: Bone Mittens +1"
        BonecraftRecipes(i, 3) = "20"
        i += 1

        'Skill 21
        BonecraftRecipes(i, 0) = "Bone Axe"
        ' Bone Axe is later the base item that Jolt Axe upgrades.
        BonecraftRecipes(i, 1) = "Wind,Giant Femur,Ram Horn x2"
        BonecraftRecipes(i, 2) = "HQ: Bone Axe +1"
        BonecraftRecipes(i, 3) = "21"
        i += 1

        'Skill 21
        BonecraftRecipes(i, 0) = "Carapace Powder"
        BonecraftRecipes(i, 1) = "Wind,Beetle Shell x2"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "21"
        i += 1

        'Skill 22
        BonecraftRecipes(i, 0) = "Bone Leggings"
        BonecraftRecipes(i, 1) = "Earth,Bone Chip,Giant Femur,Sheep Leather x2"
        BonecraftRecipes(i, 2) = "HQ: Bone Leggings +1"
        BonecraftRecipes(i, 3) = "22, Leathercraft (5)"
        i += 1

        'Skill 23
        BonecraftRecipes(i, 0) = "Bone Pick"
        BonecraftRecipes(i, 1) = "Wind,Ash Lumber,Giant Femur"
        BonecraftRecipes(i, 2) = "HQ: Bone Pick +1"
        BonecraftRecipes(i, 3) = "23, Woodworking (6)"
        i += 1

        'Skill 24
        BonecraftRecipes(i, 0) = "Bone Subligar"
        BonecraftRecipes(i, 1) = "Earth,Bone Chip,Grass Cloth,Sheep Leather x2"
        BonecraftRecipes(i, 2) = "HQ: Bone Subligar +1"
        BonecraftRecipes(i, 3) = "24, Leathercraft (6)"
        i += 1

        BonecraftRecipes(i, 0) = "Gemshorn"
        BonecraftRecipes(i, 1) = "Wind,Beetle Jaw,Giant Femur"
        BonecraftRecipes(i, 2) = "HQ: Gemshorn +1"
        BonecraftRecipes(i, 3) = "24"
        i += 1

        BonecraftRecipes(i, 0) = "Jolt Axe"
        ' Enchanted variant built from the finished Bone Axe plus two Lambent cells, with Bone
        ' Ensorcellment as the key-item token ahead of the crystal.
        BonecraftRecipes(i, 1) = "Bone Ensorcellment (Key Item),Wind,Bone Axe,Lambent Fire Cell,Lambent Wind Cell"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "24"
        i += 1

        'Skill 25
        BonecraftRecipes(i, 0) = "Beetle Ring"
        BonecraftRecipes(i, 1) = "Wind,Beetle Jaw"
        BonecraftRecipes(i, 2) = "HQ: Beetle Ring +1"
        BonecraftRecipes(i, 3) = "25"
        i += 1

        BonecraftRecipes(i, 0) = "Smooth Beetle Jaw"
        ' Smooth Beetle Jaw is consumed later by Mist Crown, together with Garish Crown.
        BonecraftRecipes(i, 1) = "Bone Purification (Key Item),Wind,Beetle Jaw,Light Anima,Wind Anima x2"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "25"
        i += 1

        'Skill 26
        BonecraftRecipes(i, 0) = "Bone Harness"
        BonecraftRecipes(i, 1) = "Earth,Bone Chip,Giant Femur,Pugil Scales,Sheep Leather x2"
        BonecraftRecipes(i, 2) = "HQ: Bone Harness +1"
        BonecraftRecipes(i, 3) = "26, Leathercraft (7)"
        i += 1

        'Skill 27
        BonecraftRecipes(i, 0) = "Beetle Earring"
        BonecraftRecipes(i, 1) = "Earth,Beetle Jaw,Silver Earring"
        BonecraftRecipes(i, 2) = "HQ: Beetle Earring +1"
        BonecraftRecipes(i, 3) = "27"
        i += 1

        BonecraftRecipes(i, 0) = "Wailing Ram Horn"
        ' Wailing Ram Horn is consumed by Eldritch Horn Hairpin, together with Horn Hairpin; both
        ' of those blocks come a few groups below.
        BonecraftRecipes(i, 1) = "Bone Ensorcellment (Key Item),Wind,Dark Anima,Earth Anima,Ice Anima,Ram Horn"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "27"
        i += 1

        'Skill 28
        BonecraftRecipes(i, 0) = "Beetle Mask"
        BonecraftRecipes(i, 1) = "Earth,Beetle Jaw,Lizard Skin"
        BonecraftRecipes(i, 2) = "HQ: Beetle Mask +1"
        BonecraftRecipes(i, 3) = "28"
        i += 1

        BonecraftRecipes(i, 0) = "Gelatin x4"
        ' Third Gelatin row. One Giant Femur gives four, and the tiers 6, 8 and 10 add two each.
        BonecraftRecipes(i, 1) = "Fire,Distilled Water,Giant Femur"
        BonecraftRecipes(i, 2) = "HQ1: Gelatin x6,HQ2: Gelatin x8,HQ3: Gelatin x10"
        BonecraftRecipes(i, 3) = "28"
        i += 1

        BonecraftRecipes(i, 0) = "Healing Harness"
        ' Combines two earlier products, Bone Harness and Vivio Femur. Column 3 holds "29" while
        ' the block sits under the Skill 28 label; only the string is stored.
        BonecraftRecipes(i, 1) = "Earth,Bone Harness,Vivio Femur"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "29"
        i += 1

        'Skill 29
        BonecraftRecipes(i, 0) = "Horn Hairpin"
        BonecraftRecipes(i, 1) = "Wind,Ram Horn"
        BonecraftRecipes(i, 2) = "HQ: Horn Hairpin +1"
        BonecraftRecipes(i, 3) = "29"
        i += 1

        BonecraftRecipes(i, 0) = "Seer's Crown"
        BonecraftRecipes(i, 1) = "Earth,Bone Chip,Coeurl Whisker,Linen Thread,Lizard Molt"
        BonecraftRecipes(i, 2) = "HQ: Seer's Crown +1"
        BonecraftRecipes(i, 3) = "29, Leathercraft (20)"
        i += 1

        'Skill 30
        BonecraftRecipes(i, 0) = "Beetle Mittens"
        BonecraftRecipes(i, 1) = "Earth,Beetle Shell,Lizard Skin x2"
        BonecraftRecipes(i, 2) = "HQ: Beetle Mittens +1"
        BonecraftRecipes(i, 3) = "30, Leathercraft (8)"
        i += 1

        BonecraftRecipes(i, 0) = "San d'Orian Horn"
        ' The apostrophes in San d'Orian and Royal Spearman's lie inside a string literal, so
        ' Visual Basic reads them as plain characters and not as the start of a comment.
        BonecraftRecipes(i, 1) = "Wind,Giant Femur,Royal Spearman's Horn"
        BonecraftRecipes(i, 2) = "HQ: Kingdom Horn"
        BonecraftRecipes(i, 3) = "30"
        i += 1

        'Skill 31
        BonecraftRecipes(i, 0) = "Beetle Gorget"
        BonecraftRecipes(i, 1) = "Earth,Beetle Jaw x2,Beetle Shell"
        ' The HQ result is a different item, Green Gorget. The "Beetle Jaw x2 (Desynthesis)" row
        ' near the end takes this gorget apart again.
        BonecraftRecipes(i, 2) = "HQ: Green Gorget"
        BonecraftRecipes(i, 3) = "31"
        i += 1

        'Skill 32
        BonecraftRecipes(i, 0) = "Beetle Leggings"
        BonecraftRecipes(i, 1) = "Earth,Beetle Jaw,Beetle Shell,Lizard Skin x2"
        BonecraftRecipes(i, 2) = "HQ: Beetle Leggings +1"
        BonecraftRecipes(i, 3) = "32, Leathercraft (8)"
        i += 1

        BonecraftRecipes(i, 0) = "Eldritch Horn Hairpin"
        ' Pairs Horn Hairpin with Wailing Ram Horn, mirroring the Eldritch Bone Hairpin block
        ' built from Bone Hairpin and Wailing Bone Chip.
        BonecraftRecipes(i, 1) = "Wind,Horn Hairpin,Wailing Ram Horn"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "32"
        i += 1

        'Skill 33
        BonecraftRecipes(i, 0) = "Beetle Arrowheads x6"
        BonecraftRecipes(i, 1) = "Wind,Beetle Jaw,Bone Chip"
        BonecraftRecipes(i, 2) = "HQ1: Beetle Arrowheads x8,HQ2: Beetle Arrowheads x10,HQ3: Beetle Arrowheads x12"
        BonecraftRecipes(i, 3) = "33"
        i += 1

        BonecraftRecipes(i, 0) = "Beetle Arrowheads x18"
        BonecraftRecipes(i, 1) = "Filing (Key Item),Wind,Beetle Jaw x3,Bone Chip x3,Shagreen File"
        BonecraftRecipes(i, 2) = "HQ1: Beetle Arrowheads x24,HQ2: Beetle Arrowheads x30,HQ3: Beetle Arrowheads x36"
        BonecraftRecipes(i, 3) = "33"
        i += 1

        'Skill 34
        BonecraftRecipes(i, 0) = "Beetle Subligar"
        BonecraftRecipes(i, 1) = "Earth,Beetle Jaw,Cotton Cloth,Lizard Skin"
        BonecraftRecipes(i, 2) = "HQ: Beetle Subligar +1"
        BonecraftRecipes(i, 3) = "34, Leathercraft (9)"
        i += 1

        'Skill 35
        BonecraftRecipes(i, 0) = "Turtle Shield"
        BonecraftRecipes(i, 1) = "Earth,Beetle Shell,Turtle Shell"
        BonecraftRecipes(i, 2) = "HQ: Turtle Shield +1"
        BonecraftRecipes(i, 3) = "35"
        i += 1

        BonecraftRecipes(i, 0) = "Wind Arrowheads x6"
        ' Here a Colibri Beak and a Copper Ingot yield six arrowheads under a Sub row with Alchemy
        ' at 57. Earth Arrowheads and Water Arrowheads later carry the same Alchemy figure.
        BonecraftRecipes(i, 1) = "Wind,Colibri Beak,Copper Ingot"
        BonecraftRecipes(i, 2) = "HQ1: Wind Arrowheads x8,HQ2: Wind Arrowheads x10,HQ3: Wind Arrowheads x12"
        BonecraftRecipes(i, 3) = "35 (Sub), Alchemy (57)"
        i += 1

        'Skill 36
        BonecraftRecipes(i, 0) = "Beetle Harness"
        BonecraftRecipes(i, 1) = "Earth,Beetle Shell x2,Lizard Skin x3"
        BonecraftRecipes(i, 2) = "HQ: Beetle Harness +1"
        BonecraftRecipes(i, 3) = "36, Leathercraft (9)"
        i += 1

        'Skill 37
        BonecraftRecipes(i, 0) = "Horn Ring"
        BonecraftRecipes(i, 1) = "Wind,Fish Scales,Ram Horn"
        BonecraftRecipes(i, 2) = "HQ: Horn Ring +1"
        BonecraftRecipes(i, 3) = "37"
        i += 1

        'Skill 38
        BonecraftRecipes(i, 0) = "Fang Arrowheads x6"
        BonecraftRecipes(i, 1) = "Wind,Black Tiger Fang,Bone Chip"
        BonecraftRecipes(i, 2) = "HQ1: Fang Arrowheads x8,HQ2: Fang Arrowheads x10,HQ3: Fang Arrowheads x12"
        BonecraftRecipes(i, 3) = "38"
        i += 1

        BonecraftRecipes(i, 0) = "Fang Arrowheads x18"
        BonecraftRecipes(i, 1) = "Filing (Key Item),Wind,Black Tiger Fang x3,Bone Chip x3,Shagreen File"
        BonecraftRecipes(i, 2) = "HQ1: Fang Arrowheads x24,HQ2: Fang Arrowheads x30,HQ3: Fang Arrowheads x36"
        BonecraftRecipes(i, 3) = "38"
        i += 1

        BonecraftRecipes(i, 0) = "Shade Mittens"
        ' Seven ingredients, none with a quantity suffix, so each counts as one piece.
        BonecraftRecipes(i, 1) = "Earth,Eft Skin,Luminicloth,Photoanima,Sheep Leather,Tiger Leather,Uragnite Shell"
        BonecraftRecipes(i, 2) = "HQ: Shade Mittens +1"
        ' Two extra crafts follow the level: splitting on ", " gives three parts, 38, Clothcraft
        ' (21) and Leathercraft (21).
        BonecraftRecipes(i, 3) = "38, Clothcraft (21), Leathercraft (21)"
        i += 1

        BonecraftRecipes(i, 0) = "Shade Tiara"
        BonecraftRecipes(i, 1) = "Earth,Eft Skin,Photoanima,Uragnite Shell"
        BonecraftRecipes(i, 2) = "HQ: Shade Tiara +1"
        BonecraftRecipes(i, 3) = "38, Leathercraft (24)"
        i += 1

        'Skill 39
        BonecraftRecipes(i, 0) = "Bone Cudgel"
        BonecraftRecipes(i, 1) = "Wind,Bone Chip x6,Giant Femur,Grass Cloth"
        BonecraftRecipes(i, 2) = "HQ: Bone Cudgel +1"
        BonecraftRecipes(i, 3) = "39"
        i += 1

        BonecraftRecipes(i, 0) = "Shade Tights"
        BonecraftRecipes(i, 1) = "Earth,Eft Skin,Luminicloth,Photoanima,Tiger Leather,Uragnite Shell,Velvet Cloth"
        BonecraftRecipes(i, 2) = "HQ: Shade Tights +1"
        BonecraftRecipes(i, 3) = "39, Clothcraft (23), Leathercraft (21)"
        i += 1

        'Skill 40
        BonecraftRecipes(i, 0) = "Shade Leggings"
        BonecraftRecipes(i, 1) = "Earth,Eft Skin,Lizard Skin,Luminicloth,Photoanima,Tiger Leather x2,Uragnite Shell"
        BonecraftRecipes(i, 2) = "HQ: Shade Leggings +1"
        BonecraftRecipes(i, 3) = "40, Clothcraft (22), Leathercraft (21)"
        i += 1

        BonecraftRecipes(i, 0) = "Titanictus Shell"
        ' Titanictus Shell appears twice. This block starts from Armored Pisces with no
        ' high-quality result; the next starts from Titanictus with tiers of 2, 3 and 4.
        BonecraftRecipes(i, 1) = "Lightning,Armored Pisces"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "40"
        i += 1

        BonecraftRecipes(i, 0) = "Titanictus Shell"
        BonecraftRecipes(i, 1) = "Lightning,Titanictus"
        BonecraftRecipes(i, 2) = "HQ1: Titanictus Shell x2,HQ2: Titanictus Shell x3,HQ3: Titanictus Shell x4"
        BonecraftRecipes(i, 3) = "40"
        i += 1

        'Skill 41
        BonecraftRecipes(i, 0) = "Bone Knife"
        BonecraftRecipes(i, 1) = "Wind,Giant Femur,Walnut Lumber"
        BonecraftRecipes(i, 2) = "HQ: Bone Knife +1"
        BonecraftRecipes(i, 3) = "41"
        i += 1

        BonecraftRecipes(i, 0) = "Garish Crown"
        BonecraftRecipes(i, 1) = "Earth,Beetle Jaw,Bloodthread,Coeurl Whisker,Lizard Molt"
        BonecraftRecipes(i, 2) = "HQ: Rubious Crown"
        BonecraftRecipes(i, 3) = "41, Leathercraft (11)"
        i += 1

        BonecraftRecipes(i, 0) = "Gendawa"
        BonecraftRecipes(i, 1) = "Wind,Ancient Lumber x2,Coeurl Whisker,Rainbow Cloth,Taurus Horn"
        BonecraftRecipes(i, 2) = "HQ: Gendawa +1"
        ' Woodworking at 93 is the other craft on this Sub row, far above the leading figure 41.
        BonecraftRecipes(i, 3) = "41 (Sub), Woodworking (93)"
        i += 1

        BonecraftRecipes(i, 0) = "Luminous Shell"
        ' Luminous Shell is consumed later by both Thunder Mittens and Shock Subligar.
        BonecraftRecipes(i, 1) = "Bone Ensorcellment (Key Item),Wind,Crab Shell,Dark Anima,Lightning Anima x2"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "41"
        i += 1

        BonecraftRecipes(i, 0) = "Vivio Crab Shell"
        ' Vivio Crab Shell is consumed later by High Healing Harness, together with Carapace
        ' Harness.
        BonecraftRecipes(i, 1) = "Bone Purification (Key Item),Wind,Crab Shell,Light Anima,Water Anima,Wind Anima"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "41"
        i += 1

        'Skill 42
        BonecraftRecipes(i, 0) = "Carapace Ring"
        BonecraftRecipes(i, 1) = "Wind,Crab Shell,Mythril Ingot"
        BonecraftRecipes(i, 2) = "HQ: Carapace Ring +1"
        BonecraftRecipes(i, 3) = "42, Goldsmithing (11)"
        i += 1

        BonecraftRecipes(i, 0) = "Shade Harness"
        BonecraftRecipes(i, 1) = "Earth,Eft Skin x2,Luminicloth,Photoanima,Tiger Leather,Uragnite Shell x2,Velvet Cloth"
        BonecraftRecipes(i, 2) = "HQ: Shade Harness +1"
        ' The extra crafts appear here as Leathercraft, then Clothcraft, which is the reverse of
        ' the Shade Mittens row. Their order inside column 3 is therefore not fixed.
        BonecraftRecipes(i, 3) = "42, Leathercraft (25), Clothcraft (24)"
        i += 1

        'Skill 43
        BonecraftRecipes(i, 0) = "Horn Arrowheads x6"
        BonecraftRecipes(i, 1) = "Wind,Bone Chip,Ram Horn"
        BonecraftRecipes(i, 2) = "HQ1: Horn Arrowheads x8,HQ2: Horn Arrowheads x10,HQ3: Horn Arrowheads x12"
        BonecraftRecipes(i, 3) = "43"
        i += 1

        BonecraftRecipes(i, 0) = "Horn Arrowheads x18"
        BonecraftRecipes(i, 1) = "Filing (Key Item),Wind,Bone Chip x3,Ram Horn x3,Shagreen File"
        BonecraftRecipes(i, 2) = "HQ1: Horn Arrowheads x24,HQ2: Horn Arrowheads x30,HQ3: Horn Arrowheads x36"
        BonecraftRecipes(i, 3) = "43"
        i += 1

        BonecraftRecipes(i, 0) = "Skeleton Key x2"
        ' Eight pieces across seven distinct ingredients yield two keys. The tiers double, triple
        ' and quadruple that, to 4, 6 and 8.
        BonecraftRecipes(i, 1) = "Earth,Animal Glue,Bat Fang x2,Carbon Fiber,Chicken Bone,Glass Fiber,Hecteyes Eye,Sheep Tooth"
        BonecraftRecipes(i, 2) = "HQ1: Skeleton Key x4,HQ2: Skeleton Key x6,HQ3: Skeleton Key x8"
        BonecraftRecipes(i, 3) = "43, Alchemy (34)"
        i += 1

        BonecraftRecipes(i, 0) = "Sleep Arrowheads x6"
        BonecraftRecipes(i, 1) = "Wind,Animal Glue,Bone Chip,Ram Horn,Sleeping Potion"
        BonecraftRecipes(i, 2) = "HQ1: Sleep Arrowheads x8,HQ2: Sleep Arrowheads x10,HQ3: Sleep Arrowheads x12"
        BonecraftRecipes(i, 3) = "43 (Sub), Alchemy (64)"
        i += 1

        ' Column 3 holds "44" here although the block sits under the Skill 43 label.
        BonecraftRecipes(i, 0) = "Carapace Mittens"
        BonecraftRecipes(i, 1) = "Earth,Crab Shell,Dhalmel Leather,Fish Scales"
        BonecraftRecipes(i, 2) = "HQ: Carapace Mittens +1"
        BonecraftRecipes(i, 3) = "44, Leathercraft (11)"
        i += 1

        'Skill 44
        BonecraftRecipes(i, 0) = "Earth Arrowheads x6"
        ' Column 1 opens here with a craft-and-level token, Alchemy (57), ahead of the crystal, so
        ' Earth is the second token in this row. Column 3 carries only the level figure.
        BonecraftRecipes(i, 1) = "Alchemy (57),Earth,Copper Ingot,Marid Tusk"
        BonecraftRecipes(i, 2) = "HQ1: Earth Arrowheads x8,HQ2: Earth Arrowheads x10,HQ3: Earth Arrowheads x12"
        BonecraftRecipes(i, 3) = "44"
        i += 1

        BonecraftRecipes(i, 0) = "Mist Crown"
        ' Mist Crown combines two earlier products, Garish Crown and Smooth Beetle Jaw.
        BonecraftRecipes(i, 1) = "Earth,Garish Crown,Smooth Beetle Jaw"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "44"
        i += 1

        'Skill 45
        BonecraftRecipes(i, 0) = "Carapace Mask"
        BonecraftRecipes(i, 1) = "Earth,Crab Shell,Dhalmel Leather"
        BonecraftRecipes(i, 2) = "HQ: Carapace Mask +1"
        BonecraftRecipes(i, 3) = "45"
        i += 1

        'Skill 46
        BonecraftRecipes(i, 0) = "Carapace Leggings"
        BonecraftRecipes(i, 1) = "Earth,Crab Shell,Dhalmel Leather x2,Fish Scales"
        BonecraftRecipes(i, 2) = "HQ: Carapace Leggings +1"
        BonecraftRecipes(i, 3) = "46, Leathercraft (12)"
        i += 1

        BonecraftRecipes(i, 0) = "Repeating Crossbow"
        BonecraftRecipes(i, 1) = "Wind,Carbon Fiber,Coeurl Whisker,Darksteel Ingot,Mahogany Lumber,Rosewood Lumber,Scorpion Claw"
        BonecraftRecipes(i, 2) = "HQ: Machine Crossbow"
        ' Two other crafts follow the Sub tag: Woodworking at 88 and Smithing at 59.
        BonecraftRecipes(i, 3) = "46 (Sub), Woodworking (88), Smithing (59)"
        i += 1

        'Skill 47
        BonecraftRecipes(i, 0) = "Horn"
        BonecraftRecipes(i, 1) = "Wind,Beetle Jaw,Ram Horn"
        BonecraftRecipes(i, 2) = "HQ: Horn +1"
        BonecraftRecipes(i, 3) = "47"
        i += 1

        BonecraftRecipes(i, 0) = "Mandibular Sickle"
        BonecraftRecipes(i, 1) = "Wind,Antlion Jaw,Darksteel Ingot,Ebony Lumber,Ram Leather"
        BonecraftRecipes(i, 2) = "HQ: Antlion Sickle"
        ' "(?)" marks a craft whose level is not recorded, so the text inside the parentheses is
        ' not always numeric, and a numeric conversion of it fails.
        BonecraftRecipes(i, 3) = "47, Smithing (45), Woodworking (?)"
        i += 1

        BonecraftRecipes(i, 0) = "Thunder Mittens"
        ' Thunder Mittens joins Carapace Mittens with Luminous Shell, which is the first of the
        ' two recipes that take Luminous Shell.
        BonecraftRecipes(i, 1) = "Earth,Carapace Mittens,Luminous Shell"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "47"
        i += 1

        'Skill 48
        BonecraftRecipes(i, 0) = "Carapace Subligar"
        BonecraftRecipes(i, 1) = "Earth,Crab Shell,Dhalmel Leather,Linen Cloth"
        BonecraftRecipes(i, 2) = "HQ: Carapace Subligar +1"
        BonecraftRecipes(i, 3) = "48, Leathercraft (12)"
        i += 1

        'Skill 49
        BonecraftRecipes(i, 0) = "Carapace Gorget"
        BonecraftRecipes(i, 1) = "Earth,Crab Shell x2,Iron Chain"
        BonecraftRecipes(i, 2) = "HQ: Blue Gorget"
        BonecraftRecipes(i, 3) = "49"
        i += 1

        'Skill 50
        BonecraftRecipes(i, 0) = "Carapace Harness"
        BonecraftRecipes(i, 1) = "Earth,Crab Shell x2,Dhalmel Leather x2"
        BonecraftRecipes(i, 2) = "HQ: Carapace Harness +1"
        BonecraftRecipes(i, 3) = "50, Leathercraft (13)"
        i += 1

        BonecraftRecipes(i, 0) = "Shotel"
        BonecraftRecipes(i, 1) = "Fire,Bugard Tusk,Silver Ingot,Steel Ingot,Tiger Eye"
        BonecraftRecipes(i, 2) = "HQ: Shotel +1"
        ' Two further crafts after the Sub tag, Goldsmithing at 69 and Smithing at 33, make three
        ' comma-and-space parts in column 3.
        BonecraftRecipes(i, 3) = "50 (Sub), Goldsmithing (69), Smithing (33)"
        i += 1

        BonecraftRecipes(i, 0) = "Vivio Scorpion Claw"
        ' Vivio Scorpion Claw is consumed later by Healing Justaucorps.
        BonecraftRecipes(i, 1) = "Bone Purification (Key Item),Wind,Light Anima,Scorpion Claw,Water Anima,Wind Anima"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "50"
        i += 1

        'Skill 51
        BonecraftRecipes(i, 0) = "Bone Rod"
        BonecraftRecipes(i, 1) = "Fire,Giant Femur,Ram Horn x2"
        BonecraftRecipes(i, 2) = "HQ: Bone Rod +1"
        BonecraftRecipes(i, 3) = "51"
        i += 1

        BonecraftRecipes(i, 0) = "Shock Subligar"
        ' Shock Subligar joins Carapace Subligar with Luminous Shell, which is the second recipe
        ' to consume it.
        BonecraftRecipes(i, 1) = "Earth,Carapace Subligar,Luminous Shell"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "51"
        i += 1

        'Skill 52
        BonecraftRecipes(i, 0) = "Bandit's Gun"
        BonecraftRecipes(i, 1) = "Fire,Giant Femur,Steel Ingot x2"
        BonecraftRecipes(i, 2) = "HQ: Bandit's Gun +1"
        BonecraftRecipes(i, 3) = "52, Smithing (47)"
        i += 1

        BonecraftRecipes(i, 0) = "Spirit Shell"
        ' Spirit Shell is consumed later by Stone Bangles, together with Turtle Bangles.
        BonecraftRecipes(i, 1) = "Bone Ensorcellment (Key Item),Wind,Dark Anima,Earth Anima x2,Turtle Shell"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "52"
        i += 1

        'Skill 53
        BonecraftRecipes(i, 0) = "High Healing Harness"
        ' High Healing Harness has the same shape as Healing Harness: a finished harness plus a
        ' Vivio material made under Bone Purification.
        BonecraftRecipes(i, 1) = "Earth,Carapace Harness,Vivio Crab Shell"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "53"
        i += 1

        BonecraftRecipes(i, 0) = "Kabura Arrow x33"
        BonecraftRecipes(i, 1) = "Earth,Bamboo Stick,Giant Bird Fletchings,Karimata Arrowheads,Ram Horn"
        ' Two tiers again, 66 and 99, doubling and tripling the base 33, as in the Bone Arrow row.
        BonecraftRecipes(i, 2) = "HQ1: Kabura Arrow x66,HQ2: Kabura Arrow x99"
        BonecraftRecipes(i, 3) = "53 (Sub), Woodworking (91)"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Arrowheads x6"
        BonecraftRecipes(i, 1) = "Wind,Bone Chip,Scorpion Claw"
        BonecraftRecipes(i, 2) = "HQ1: Scorpion Arrowheads x8,HQ2: Scorpion Arrowheads x10,HQ3: Scorpion Arrowheads x12"
        BonecraftRecipes(i, 3) = "53"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Arrowheads x18"
        BonecraftRecipes(i, 1) = "Filing (Key Item),Wind,Bone Chip x3,Scorpion Claw x3,Shagreen File"
        BonecraftRecipes(i, 2) = "HQ1: Scorpion Arrowheads x24,HQ2: Scorpion Arrowheads x30,HQ3: Scorpion Arrowheads x36"
        BonecraftRecipes(i, 3) = "53"
        i += 1

        BonecraftRecipes(i, 0) = "Shell Hairpin"
        ' Shell Hairpin is the item taken apart in the "Turtle Shell (Desynthesis)" row, which
        ' keeps the level figure 53.
        BonecraftRecipes(i, 1) = "Wind,Turtle Shell"
        BonecraftRecipes(i, 2) = "HQ: Shell Hairpin +1"
        BonecraftRecipes(i, 3) = "53"
        i += 1

        'Skill 54
        BonecraftRecipes(i, 0) = "Turtle Bangles"
        BonecraftRecipes(i, 1) = "Wind,Giant Femur,Turtle Shell x2"
        BonecraftRecipes(i, 2) = "HQ: Turtle Bangles +1"
        BonecraftRecipes(i, 3) = "54"
        i += 1

        'Skill 55
        BonecraftRecipes(i, 0) = "Tortoise Earring"
        BonecraftRecipes(i, 1) = "Wind,Gold Chain,Turtle Shell"
        BonecraftRecipes(i, 2) = "HQ: Tortoise Earring +1"
        BonecraftRecipes(i, 3) = "55"
        i += 1

        BonecraftRecipes(i, 0) = "Yagudo Headgear"
        ' Black Pearl x2 is an ingredient here. Within this table Black Pearl shows up otherwise
        ' only as an HQ2 result, of the Pebble rows and the Flint Stone desynthesis.
        BonecraftRecipes(i, 1) = "Earth,Black Pearl x2,Bugard Tusk,Cockatrice Skin,Wool Thread,Yagudo Cutting,Yagudo Feather x2"
        BonecraftRecipes(i, 2) = "None"
        ' Three parts after splitting on ", ": 55 (Sub), Clothcraft (80) and Leathercraft (50).
        BonecraftRecipes(i, 3) = "55 (Sub), Clothcraft (80), Leathercraft (50)"
        i += 1

        'Skill 56
        BonecraftRecipes(i, 0) = "Justaucorps"
        ' Justaucorps is consumed later by Healing Justaucorps and taken apart by the "Beetle
        ' Shell (Desynthesis)" row at 56.
        BonecraftRecipes(i, 1) = "Earth,Beetle Shell,Gold Thread,Scorpion Claw x2,Wool Robe"
        BonecraftRecipes(i, 2) = "HQ: Justaucorps +1"
        BonecraftRecipes(i, 3) = "56, Clothcraft (26)"
        i += 1

        'Skill 57
        BonecraftRecipes(i, 0) = "Blood Stone"
        BonecraftRecipes(i, 1) = "Wind,Fiend Blood,Giant Femur,Grass Thread"
        BonecraftRecipes(i, 2) = "HQ: Blood Stone +1"
        BonecraftRecipes(i, 3) = "57"
        i += 1

        BonecraftRecipes(i, 0) = "Bone Scythe"
        BonecraftRecipes(i, 1) = "Wind,Giant Femur x2,Grass Cloth,Sheep Tooth,Yew Lumber"
        BonecraftRecipes(i, 2) = "HQ: Bone Scythe +1"
        BonecraftRecipes(i, 3) = "57, Woodworking (19)"
        i += 1

        BonecraftRecipes(i, 0) = "Stone Bangles"
        ' Stone Bangles combines Turtle Bangles with Spirit Shell, both made earlier in the table.
        BonecraftRecipes(i, 1) = "Earth,Spirit Shell,Turtle Bangles"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "57"
        i += 1

        'Skill 58
        BonecraftRecipes(i, 0) = "Armored Arrowheads x6"
        BonecraftRecipes(i, 1) = "Wind,Steel Ingot,Taurus Horn"
        BonecraftRecipes(i, 2) = "HQ1: Armored Arrowheads x8,HQ2: Armored Arrowheads x10,HQ3: Armored Arrowheads x12"
        BonecraftRecipes(i, 3) = "58, Smithing (55)"
        i += 1

        BonecraftRecipes(i, 0) = "Armored Arrowheads x18"
        BonecraftRecipes(i, 1) = "Filing (Key Item),Wind,Shagreen File,Steel Ingot x3,Taurus Horn x3"
        BonecraftRecipes(i, 2) = "HQ1: Armored Arrowheads x24,HQ2: Armored Arrowheads x30,HQ3: Armored Arrowheads x36"
        BonecraftRecipes(i, 3) = "58, Smithing (55)"
        i += 1

        BonecraftRecipes(i, 0) = "Astragalos x8"
        ' Eight pieces at base. The tiers go to 12, 16 and 20, adding four each.
        BonecraftRecipes(i, 1) = "Wind,Beastman Blood,Black Ink,Giant Femur"
        BonecraftRecipes(i, 2) = "HQ1: Astragalos x12,HQ2: Astragalos x16,HQ3: Astragalos x20"
        BonecraftRecipes(i, 3) = "58"
        i += 1

        BonecraftRecipes(i, 0) = "Jagdplaute"
        ' Fire plus eight single-piece ingredients gives nine tokens when column 1 is split on
        ' ",".
        BonecraftRecipes(i, 1) = "Fire,Darksteel Sword,Emerald,Gold Ingot,Manticore Fang,Mercury,Platinum Ingot,Ruby,Topaz"
        BonecraftRecipes(i, 2) = "HQ: Jagdplaute +1"
        BonecraftRecipes(i, 3) = "58 (Sub), Goldsmithing (81)"
        i += 1

        'Skill 59
        BonecraftRecipes(i, 0) = "Beetle Knife"
        BonecraftRecipes(i, 1) = "Wind,Beetle Jaw,Oak Lumber"
        BonecraftRecipes(i, 2) = "HQ: Beetle Knife +1"
        BonecraftRecipes(i, 3) = "59"
        i += 1

        BonecraftRecipes(i, 0) = "Healing Justaucorps"
        BonecraftRecipes(i, 1) = "Earth,Justaucorps,Vivio Scorpion Claw"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "59"
        i += 1

        BonecraftRecipes(i, 0) = "Macuahuitl"
        ' An ingredient name may carry its own "-1" suffix, as Macuahuitl -1 does here. A trailing
        ' +N or -N belongs to the item name and is not a count; counts always use " xN".
        BonecraftRecipes(i, 1) = "Wind,Bugard Tusk,Macuahuitl -1,Rhinochimera"
        BonecraftRecipes(i, 2) = "HQ: Macuahuitl +1"
        BonecraftRecipes(i, 3) = "59"
        i += 1

        'Skill 60
        BonecraftRecipes(i, 0) = "Bison Jacket"
        BonecraftRecipes(i, 1) = "Earth,Buffalo Horn,Buffalo Leather x2,Eft Skin,Manticore Hair x2,Manticore Leather x2"
        BonecraftRecipes(i, 2) = "HQ: Brave's Jacket"
        ' Leathercraft at 99 and Clothcraft at 51 follow the Sub tag, and the HQ result is a
        ' different item, Brave's Jacket.
        BonecraftRecipes(i, 3) = "60 (Sub), Leathercraft (99), Clothcraft (51)"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Ring"
        BonecraftRecipes(i, 1) = "Wind,Scorpion Shell"
        BonecraftRecipes(i, 2) = "HQ: Scorpion Ring +1"
        BonecraftRecipes(i, 3) = "60"
        i += 1

        BonecraftRecipes(i, 0) = "Staurobow"
        BonecraftRecipes(i, 1) = "Wind,Carbon Fiber,Darksteel Ingot,Ebony Lumber,Flauros Whisker,Mahogany Lumber,Rattan Lumber,Unicorn Horn"
        BonecraftRecipes(i, 2) = "HQ: Staurobow +1"
        ' Woodworking at 100 is recorded, while the Smithing level is "(?)". Both forms can sit
        ' side by side in one column 3 string.
        BonecraftRecipes(i, 3) = "60 (Sub), Woodworking (100), Smithing (?)"
        i += 1

        'Skill 61
        BonecraftRecipes(i, 0) = "Beak Necklace"
        BonecraftRecipes(i, 1) = "Earth,Colibri Beak x4,High-Quality Crab Shell,Mohbwa Thread,Oxblood,Wivre Maul"
        BonecraftRecipes(i, 2) = "HQ: Beak Necklace +1"
        BonecraftRecipes(i, 3) = "61"
        i += 1

        BonecraftRecipes(i, 0) = "Coral Horn"
        ' A single Oxblood with a Wind crystal. Oxblood also appears among the ingredients of Beak
        ' Necklace and Cursed Harness.
        BonecraftRecipes(i, 1) = "Wind,Oxblood"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "61"
        i += 1

        BonecraftRecipes(i, 0) = "Fang Earring"
        BonecraftRecipes(i, 1) = "Wind,Black Tiger Fang x2,Silver Chain"
        BonecraftRecipes(i, 2) = "HQ: Spike Earring"
        BonecraftRecipes(i, 3) = "61"
        i += 1

        BonecraftRecipes(i, 0) = "Wind Fan x66"
        ' Wind Cluster is an ingredient distinct from the leading Wind crystal token. Recognising
        ' the crystal therefore means comparing whole tokens, since a prefix test on "Wind" would
        ' also match this ingredient.
        BonecraftRecipes(i, 1) = "Earth,Bat Wing,Beeswax,Beetle Shell,Giant Femur,Wind Cluster"
        ' The single-HQ form can carry a count too: 66 at base becomes 99.
        BonecraftRecipes(i, 2) = "HQ: Wind Fan x99"
        BonecraftRecipes(i, 3) = "61"
        i += 1

        BonecraftRecipes(i, 0) = "Pirate's Gun"
        BonecraftRecipes(i, 1) = "Fire,Darksteel Ingot,Steel Ingot,Turtle Shell"
        BonecraftRecipes(i, 2) = "HQ: Pirate's Gun +1"
        ' Column 3 holds "62" while the block sits under the Skill 61 label; there is no Skill 62
        ' label in this Sub.
        BonecraftRecipes(i, 3) = "62, Smithing (49)"
        i += 1

        'Skill 63
        BonecraftRecipes(i, 0) = "Demon Arrowheads x6"
        BonecraftRecipes(i, 1) = "Wind,Bone Chip,Demon Horn"
        BonecraftRecipes(i, 2) = "HQ1: Demon Arrowheads x8,HQ2: Demon Arrowheads x10,HQ3: Demon Arrowheads x12"
        BonecraftRecipes(i, 3) = "63"
        i += 1

        BonecraftRecipes(i, 0) = "Demon Arrowheads x18"
        BonecraftRecipes(i, 1) = "Filing (Key Item),Wind,Bone Chip x3,Demon Horn x3,Shagreen File"
        BonecraftRecipes(i, 2) = "HQ1: Demon Arrowheads x24,HQ2: Demon Arrowheads x30,HQ3: Demon Arrowheads x36"
        BonecraftRecipes(i, 3) = "63"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Mittens"
        BonecraftRecipes(i, 1) = "Earth,Pugil Scales,Ram Leather,Scorpion Shell"
        BonecraftRecipes(i, 2) = "HQ: Scorpion Mittens +1"
        BonecraftRecipes(i, 3) = "63, Leathercraft (31)"
        i += 1

        'Skill 64
        BonecraftRecipes(i, 0) = "Marid Mittens"
        BonecraftRecipes(i, 1) = "Earth,Karakul Leather,Marid Tusk,Merrow Scale"
        BonecraftRecipes(i, 2) = "HQ: Marid Mittens +1"
        BonecraftRecipes(i, 3) = "64, Leathercraft (?)"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Mask"
        BonecraftRecipes(i, 1) = "Earth,Ram Leather,Scorpion Shell"
        BonecraftRecipes(i, 2) = "HQ: Scorpion Mask +1"
        BonecraftRecipes(i, 3) = "64"
        i += 1

        'Skill 65
        BonecraftRecipes(i, 0) = "Scapegoat"
        BonecraftRecipes(i, 1) = "Wind,Marid Tusk,Phoenix Feather"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "65"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Leggings"
        BonecraftRecipes(i, 1) = "Earth,Pugil Scales,Ram Leather x2,Scorpion Shell"
        BonecraftRecipes(i, 2) = "HQ: Scorpion Leggings +1"
        BonecraftRecipes(i, 3) = "65, Leathercraft (32)"
        i += 1

        'Skill 66
        BonecraftRecipes(i, 0) = "Crumhorn"
        BonecraftRecipes(i, 1) = "Wind,Beetle Jaw,Demon Horn"
        ' Two tiers named +1 and +2, like Cornette, without an HQ3 entry.
        BonecraftRecipes(i, 2) = "HQ1: Crumhorn +1,HQ2: Crumhorn +2"
        BonecraftRecipes(i, 3) = "66"
        i += 1

        BonecraftRecipes(i, 0) = "Marid Leggings"
        BonecraftRecipes(i, 1) = "Earth,Karakul Leather x2,Marid Tusk,Merrow Scale"
        BonecraftRecipes(i, 2) = "HQ: Marid Leggings +1"
        ' Leathercraft is listed with an unrecorded level, so the Marid rows carry "(?)" in place
        ' of a number.
        BonecraftRecipes(i, 3) = "66, Leathercraft (?)"
        i += 1

        'Skill 67
        BonecraftRecipes(i, 0) = "Ivory Sickle"
        BonecraftRecipes(i, 1) = "Wind,Mahogany Lumber,Oversized Fang,Platinum Ingot,Ram Leather"
        BonecraftRecipes(i, 2) = "HQ: Ivory Sickle +1"
        BonecraftRecipes(i, 3) = "67, Goldsmithing (53), Woodworking (?)"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Subligar"
        BonecraftRecipes(i, 1) = "Earth,Linen Cloth,Ram Leather,Scorpion Shell"
        BonecraftRecipes(i, 2) = "HQ: Scorpion Subligar +1"
        BonecraftRecipes(i, 3) = "67, Leathercraft (32)"
        i += 1

        'Skill 68
        BonecraftRecipes(i, 0) = "Bone Patas"
        BonecraftRecipes(i, 1) = "Fire,Carbon Fiber,Crab Shell,Giant Femur x2"
        BonecraftRecipes(i, 2) = "HQ: Bone Patas +1"
        BonecraftRecipes(i, 3) = "68"
        i += 1

        BonecraftRecipes(i, 0) = "Seadog Gun"
        BonecraftRecipes(i, 1) = "Fire,Coral Fragment x2,Steel Ingot x2"
        BonecraftRecipes(i, 2) = "HQ: Seadog Gun +1"
        BonecraftRecipes(i, 3) = "68, Smithing (?)"
        i += 1

        'Skill 69
        BonecraftRecipes(i, 0) = "Beast Horn"
        BonecraftRecipes(i, 1) = "Wind,Ram Horn x2"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "69"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Harness"
        BonecraftRecipes(i, 1) = "Earth,Ram Leather x2,Scorpion Shell x2,Venomous Claw"
        BonecraftRecipes(i, 2) = "HQ: Scorpion Harness +1"
        BonecraftRecipes(i, 3) = "69, Leathercraft (33)"
        i += 1

        'Skill 70
        BonecraftRecipes(i, 0) = "Antlion Trap"
        BonecraftRecipes(i, 1) = "Earth,Animal Glue,Antican Pauldron,Antican Robe,Coeurl Whisker,High-Quality Antlion Jaw x2"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "70"
        i += 1

        BonecraftRecipes(i, 0) = "Demon's Ring"
        BonecraftRecipes(i, 1) = "Wind,Demon Horn,Fish Scales"
        BonecraftRecipes(i, 2) = "HQ: Demon's Ring +1"
        BonecraftRecipes(i, 3) = "70"
        i += 1

        BonecraftRecipes(i, 0) = "Quadav Barbut"
        BonecraftRecipes(i, 1) = "Earth,Black Pearl x2,Bugard Tusk,Lizard Molt,Quadav Parts,Red Grass Cloth,Tiger Leather,Wool Thread"
        BonecraftRecipes(i, 2) = "None"
        ' Both extra crafts carry "(?)", so this column 3 string holds one known number, 70, and
        ' two placeholders.
        BonecraftRecipes(i, 3) = "70, Clothcraft (?), Leathercraft (?)"
        i += 1

        'Skill 71
        BonecraftRecipes(i, 0) = "Hornet Fleuret"
        BonecraftRecipes(i, 1) = "Fire,Brass Ingot,Giant Femur,Giant Stinger,Moonstone,Pearl"
        BonecraftRecipes(i, 2) = "HQ: Wasp Fleuret"
        BonecraftRecipes(i, 3) = "71, Goldsmithing (52)"
        i += 1

        BonecraftRecipes(i, 0) = "Kilo Fan x66"
        ' Same pattern as Wind Fan, with Crab Shell in place of Beetle Shell and the same 66 to 99
        ' yield. Mega Fan later swaps in Scorpion Shell.
        BonecraftRecipes(i, 1) = "Earth,Bat Wing,Beeswax,Crab Shell,Giant Femur,Wind Cluster"
        BonecraftRecipes(i, 2) = "HQ: Kilo Fan x99"
        BonecraftRecipes(i, 3) = "71"
        i += 1

        BonecraftRecipes(i, 0) = "Vivified Coral"
        ' Vivified Coral is consumed later by both Reraise Hairpin and Reraise Gorget.
        BonecraftRecipes(i, 1) = "Bone Purification (Key Item),Wind,Coral Fragment,Light Anima,Lightning Anima,Water Anima"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "71"
        i += 1

        'Skill 72
        BonecraftRecipes(i, 0) = "Coral Cuisses"
        BonecraftRecipes(i, 1) = "Earth,Coral Fragment x2,Leather Trousers,Rainbow Thread"
        BonecraftRecipes(i, 2) = "HQ: Coral Cuisses +1"
        ' Leathercraft (1) is a valid figure; a low second-craft level is stored the same way as a
        ' high one.
        BonecraftRecipes(i, 3) = "72, Leathercraft (1)"
        i += 1

        BonecraftRecipes(i, 0) = "Coral Subligar"
        BonecraftRecipes(i, 1) = "Earth,Coeurl Leather,Coral Fragment,Linen Cloth"
        ' Several Coral items name a Merman's variant as their single HQ result instead of a +1
        ' suffix.
        BonecraftRecipes(i, 2) = "HQ: Merman's Subligar"
        BonecraftRecipes(i, 3) = "72, Leathercraft (46)"
        i += 1

        'Skill 73
        BonecraftRecipes(i, 0) = "Demon's Knife"
        BonecraftRecipes(i, 1) = "Wind,Demon Horn,Ebony Lumber"
        BonecraftRecipes(i, 2) = "HQ: Demon's Knife +1"
        BonecraftRecipes(i, 3) = "73"
        i += 1

        BonecraftRecipes(i, 0) = "Lithic Wyvern Scale"
        ' Lithic Wyvern Scale is consumed later by Earth Greaves, together with Dragon Greaves.
        BonecraftRecipes(i, 1) = "Bone Purification (Key Item),Wind,Earth Anima x2,Light Anima,Wyvern Scales"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "73"
        i += 1

        BonecraftRecipes(i, 0) = "Tactician Magician's Hooks +1"
        ' The product name itself ends in "+1" and its HQ result in "+2". The row upgrades a
        ' Tactician Magician's Hooks using a Demon Horn.
        BonecraftRecipes(i, 1) = "Earth,Demon Horn,Tactician Magician's Hooks"
        BonecraftRecipes(i, 2) = "HQ: Tactician Magician's Hooks +2"
        BonecraftRecipes(i, 3) = "73"
        i += 1

        BonecraftRecipes(i, 0) = "Vivio Wyvern Scale"
        ' Vivio Wyvern Scale is consumed later by Healing Mail, together with Dragon Mail.
        BonecraftRecipes(i, 1) = "Bone Purification (Key Item),Wind,Light Anima,Water Anima,Wind Anima,Wyvern Scales"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "73"
        i += 1

        'Skill 74
        BonecraftRecipes(i, 0) = "Clown's Subligar"
        BonecraftRecipes(i, 1) = "Earth,Coral Fragment,Lindwurm Skin,Linen Cloth"
        BonecraftRecipes(i, 2) = "HQ: Clown's Subligar +1"
        BonecraftRecipes(i, 3) = "74, Leathercraft (31)"
        i += 1

        BonecraftRecipes(i, 0) = "Coral Finger Gauntlets"
        BonecraftRecipes(i, 1) = "Earth,Coral Fragment x2,Leather Gloves,Rainbow Thread"
        BonecraftRecipes(i, 2) = "HQ: Coral Finger Gauntlets +1"
        BonecraftRecipes(i, 3) = "74"
        i += 1

        BonecraftRecipes(i, 0) = "Coral Mittens"
        BonecraftRecipes(i, 1) = "Earth,Coeurl Leather,Coral Fragment,Wyvern Scales"
        BonecraftRecipes(i, 2) = "HQ: Merman's Mittens"
        BonecraftRecipes(i, 3) = "74, Leathercraft (48)"
        i += 1

        'Skill 75
        BonecraftRecipes(i, 0) = "Corsair's Gun"
        BonecraftRecipes(i, 1) = "Fire,Darksteel Ingot x2,Demon Horn"
        BonecraftRecipes(i, 2) = "HQ: Corsair's Gun +1"
        BonecraftRecipes(i, 3) = "75, Smithing (?)"
        i += 1

        'Skill 76
        BonecraftRecipes(i, 0) = "Coral Greaves"
        BonecraftRecipes(i, 1) = "Earth,Coral Fragment x2,Leather Highboots,Rainbow Thread"
        BonecraftRecipes(i, 2) = "HQ: Coral Greaves +1"
        BonecraftRecipes(i, 3) = "76"
        i += 1

        BonecraftRecipes(i, 0) = "Coral Leggings"
        BonecraftRecipes(i, 1) = "Earth,Coeurl Leather x2,Coral Fragment,Wyvern Scales"
        BonecraftRecipes(i, 2) = "HQ: Merman's Leggings"
        BonecraftRecipes(i, 3) = "76, Leathercraft (41)"
        i += 1

        'Skill 77
        BonecraftRecipes(i, 0) = "Coral Hairpin"
        BonecraftRecipes(i, 1) = "Wind,Black Pearl,Coral Fragment,Pearl"
        BonecraftRecipes(i, 2) = "HQ: Merman's Hairpin"
        BonecraftRecipes(i, 3) = "77"
        i += 1

        BonecraftRecipes(i, 0) = "Coral Visor"
        BonecraftRecipes(i, 1) = "Wind,Coral Fragment x2,Sheep Leather"
        BonecraftRecipes(i, 2) = "HQ: Coral Visor +1"
        BonecraftRecipes(i, 3) = "77"
        i += 1

        'Skill 78
        BonecraftRecipes(i, 0) = "Coral Cap"
        BonecraftRecipes(i, 1) = "Earth,Coral Fragment,Darksteel Cap"
        BonecraftRecipes(i, 2) = "HQ: Merman's Cap"
        BonecraftRecipes(i, 3) = "78"
        i += 1

        BonecraftRecipes(i, 0) = "Marid Tusk Arrowheads x6"
        BonecraftRecipes(i, 1) = "Wind,Bone Chip,Marid Tusk"
        BonecraftRecipes(i, 2) = "HQ1: Marid Tusk Arrowheads x8,HQ2: Marid Tusk Arrowheads x10,HQ3: Marid Tusk Arrowheads x12"
        BonecraftRecipes(i, 3) = "78"
        i += 1

        BonecraftRecipes(i, 0) = "Marid Tusk Arrowheads x18"
        BonecraftRecipes(i, 1) = "Filing (Key Item),Wind,Bone Chip x3,Marid Tusk x3,Shagreen File"
        BonecraftRecipes(i, 2) = "HQ1: Marid Tusk Arrowheads x24,HQ2: Marid Tusk Arrowheads x30,HQ3: Marid Tusk Arrowheads x36"
        BonecraftRecipes(i, 3) = "78"
        i += 1

        'Skill 79
        BonecraftRecipes(i, 0) = "Coral Gorget"
        BonecraftRecipes(i, 1) = "Wind,Coral Fragment,Sheep Leather"
        BonecraftRecipes(i, 2) = "HQ: Merman's Gorget"
        BonecraftRecipes(i, 3) = "79"
        i += 1

        BonecraftRecipes(i, 0) = "Tigerfangs"
        BonecraftRecipes(i, 1) = "Fire,Black Tiger Fang x2,Carbon Fiber,Scorpion Shell"
        BonecraftRecipes(i, 2) = "HQ: Feral Fangs"
        BonecraftRecipes(i, 3) = "79"
        i += 1

        'Skill 80
        BonecraftRecipes(i, 0) = "Coral Harness"
        BonecraftRecipes(i, 1) = "Earth,Coeurl Leather x2,Coral Fragment x2"
        BonecraftRecipes(i, 2) = "HQ: Merman's Harness"
        BonecraftRecipes(i, 3) = "80, Leathercraft (?)"
        i += 1

        BonecraftRecipes(i, 0) = "Coral Ring"
        BonecraftRecipes(i, 1) = "Wind,Coral Fragment x2"
        BonecraftRecipes(i, 2) = "HQ: Merman's Ring"
        BonecraftRecipes(i, 3) = "80"
        i += 1

        BonecraftRecipes(i, 0) = "Coral Scale Mail"
        ' Coral Fragment x4 plus three single pieces makes seven pieces beside the crystal.
        BonecraftRecipes(i, 1) = "Earth,Coral Fragment x4,Leather Vest,Rainbow Thread,Sheep Leather"
        BonecraftRecipes(i, 2) = "HQ: Coral Scale Mail +1"
        BonecraftRecipes(i, 3) = "80"
        i += 1

        BonecraftRecipes(i, 0) = "Reraise Hairpin"
        ' Reraise Hairpin combines the earlier Coral Hairpin with Vivified Coral.
        BonecraftRecipes(i, 1) = "Wind,Coral Hairpin,Vivified Coral"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "80"
        i += 1

        'Skill 81
        BonecraftRecipes(i, 0) = "Darksteel Shield"
        BonecraftRecipes(i, 1) = "Earth,Ash Lumber,Darksteel Sheet x3,Wyvern Scales x4"
        BonecraftRecipes(i, 2) = "HQ: Darksteel Shield +1"
        BonecraftRecipes(i, 3) = "81, Smithing (58)"
        i += 1

        BonecraftRecipes(i, 0) = "Marid Ring"
        BonecraftRecipes(i, 1) = "Wind,Marid Tusk x2"
        BonecraftRecipes(i, 2) = "HQ: Marid Ring +1"
        BonecraftRecipes(i, 3) = "81"
        i += 1

        BonecraftRecipes(i, 0) = "Saintly Ring"
        BonecraftRecipes(i, 1) = "Earth,Ascetic's Ring,Fish Scales"
        BonecraftRecipes(i, 2) = "HQ: Saintly Ring +1"
        BonecraftRecipes(i, 3) = "81"
        i += 1

        'Skill 82
        BonecraftRecipes(i, 0) = "Dragon Cuisses"
        BonecraftRecipes(i, 1) = "Earth,Leather Trousers,Silver Thread,Wyvern Scales x2"
        BonecraftRecipes(i, 2) = "HQ: Dragon Cuisses +1"
        BonecraftRecipes(i, 3) = "82, Leathercraft (1)"
        i += 1

        BonecraftRecipes(i, 0) = "Eremite's Ring"
        BonecraftRecipes(i, 1) = "Earth,Hermit's Ring,Sheep Tooth"
        BonecraftRecipes(i, 2) = "HQ: Eremite's Ring +1"
        BonecraftRecipes(i, 3) = "82"
        i += 1

        BonecraftRecipes(i, 0) = "Reraise Gorget"
        ' Reraise Gorget uses the same Vivified Coral with the earlier Coral Gorget.
        BonecraftRecipes(i, 1) = "Wind,Coral Gorget,Vivified Coral"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "82"
        i += 1

        'Skill 83
        BonecraftRecipes(i, 0) = "Coral Earring"
        BonecraftRecipes(i, 1) = "Wind,Coral Fragment x2,Silver Chain"
        BonecraftRecipes(i, 2) = "HQ: Merman's Earring"
        BonecraftRecipes(i, 3) = "83"
        i += 1

        BonecraftRecipes(i, 0) = "Mega Fan x66"
        BonecraftRecipes(i, 1) = "Earth,Bat Wing,Beeswax,Giant Femur,Scorpion Shell,Wind Cluster"
        BonecraftRecipes(i, 2) = "HQ: Mega Fan x99"
        BonecraftRecipes(i, 3) = "83"
        i += 1

        'Skill 84
        BonecraftRecipes(i, 0) = "Behemoth Knife"
        BonecraftRecipes(i, 1) = "Wind,Behemoth Horn,Mahogany Lumber"
        BonecraftRecipes(i, 2) = "HQ: Behemoth Knife +1"
        BonecraftRecipes(i, 3) = "84"
        i += 1

        BonecraftRecipes(i, 0) = "Dragon Finger Gauntlets"
        BonecraftRecipes(i, 1) = "Earth,Leather Gloves,Silver Thread,Wyvern Scales x2"
        BonecraftRecipes(i, 2) = "HQ: Dragon Finger Gauntlets +1"
        BonecraftRecipes(i, 3) = "84"
        i += 1

        'Skill 85
        BonecraftRecipes(i, 0) = "Eris' Earring"
        ' A name may end in an apostrophe (Eris'); inside the quoted literal it is an ordinary
        ' character.
        BonecraftRecipes(i, 1) = "Earth,Nemesis Earring,Seashell"
        BonecraftRecipes(i, 2) = "HQ: Eris' Earring +1"
        BonecraftRecipes(i, 3) = "85"
        i += 1

        BonecraftRecipes(i, 0) = "Hellish Bugle"
        BonecraftRecipes(i, 1) = "Earth,Colibri Beak,Imp Horn"
        BonecraftRecipes(i, 2) = "HQ: Hellish Bugle +1"
        BonecraftRecipes(i, 3) = "85"
        i += 1

        'Skill 86
        BonecraftRecipes(i, 0) = "Dragon Greaves"
        BonecraftRecipes(i, 1) = "Earth,Leather Highboots,Silver Thread,Wyvern Scales x2"
        BonecraftRecipes(i, 2) = "HQ: Dragon Greaves +1"
        BonecraftRecipes(i, 3) = "86"
        i += 1

        BonecraftRecipes(i, 0) = "Shofar"
        BonecraftRecipes(i, 1) = "Wind,Beetle Jaw,Behemoth Horn"
        BonecraftRecipes(i, 2) = "HQ: Shofar +1"
        BonecraftRecipes(i, 3) = "86"
        i += 1

        BonecraftRecipes(i, 0) = "Wivre Gorget"
        BonecraftRecipes(i, 1) = "Wind,Karakul Leather,Wivre Horn"
        BonecraftRecipes(i, 2) = "HQ: Wivre Gorget +1"
        BonecraftRecipes(i, 3) = "86"
        i += 1

        'Skill 87
        BonecraftRecipes(i, 0) = "Coral Bangles"
        BonecraftRecipes(i, 1) = "Wind,Coral Fragment x2,Giant Femur"
        BonecraftRecipes(i, 2) = "HQ: Merman's Bangles"
        BonecraftRecipes(i, 3) = "87"
        i += 1

        BonecraftRecipes(i, 0) = "Dragon Mask"
        BonecraftRecipes(i, 1) = "Wind,Sheep Leather,Wyvern Scales x2"
        BonecraftRecipes(i, 2) = "HQ: Dragon Mask +1"
        BonecraftRecipes(i, 3) = "87"
        i += 1

        BonecraftRecipes(i, 0) = "Snakeeye"
        BonecraftRecipes(i, 1) = "Wind,Hydra Fang x2,Wamoura Silk"
        BonecraftRecipes(i, 2) = "HQ: Snakeeye +1"
        BonecraftRecipes(i, 3) = "87"
        i += 1

        'Skill 88
        BonecraftRecipes(i, 0) = "Coral Sword"
        BonecraftRecipes(i, 1) = "Earth,Coral Fragment x4,Katzbalger"
        BonecraftRecipes(i, 2) = "HQ: Merman's Sword"
        BonecraftRecipes(i, 3) = "88"
        i += 1

        BonecraftRecipes(i, 0) = "Lamian Kaman"
        BonecraftRecipes(i, 1) = "Earth,Lamian Kaman -1,Marid Tusk,Scorpion Claw"
        BonecraftRecipes(i, 2) = "HQ: Lamian Kaman +1"
        BonecraftRecipes(i, 3) = "88"
        i += 1

        BonecraftRecipes(i, 0) = "Naigama"
        BonecraftRecipes(i, 1) = "Wind,Bloodwood Lumber,Karakul Leather,Marid Tusk,Relic Steel,Scintillant Ingot"
        BonecraftRecipes(i, 2) = "HQ: Naigama +1"
        BonecraftRecipes(i, 3) = "88, Goldsmithing (51), Smithing (51)"
        i += 1

        'Skill 89
        BonecraftRecipes(i, 0) = "Behemoth Ring"
        BonecraftRecipes(i, 1) = "Wind,Behemoth Horn x2"
        BonecraftRecipes(i, 2) = "HQ: Behemoth Ring +1"
        BonecraftRecipes(i, 3) = "89"
        i += 1

        BonecraftRecipes(i, 0) = "Earth Greaves"
        ' Earth Greaves combines the earlier Dragon Greaves with Lithic Wyvern Scale.
        BonecraftRecipes(i, 1) = "Earth,Dragon Greaves,Lithic Wyvern Scale"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "89"
        i += 1

        BonecraftRecipes(i, 0) = "Inferno Sabots"
        BonecraftRecipes(i, 1) = "Earth,Ebony Sabots,Namtar Bone"
        BonecraftRecipes(i, 2) = "HQ: Inferno Sabots +1"
        BonecraftRecipes(i, 3) = "89"
        i += 1

        'Skill 90
        BonecraftRecipes(i, 0) = "Demon's Harness"
        BonecraftRecipes(i, 1) = "Earth,Behemoth Leather x2,Demon Skull x2"
        BonecraftRecipes(i, 2) = "HQ: Demon's Harness +1"
        BonecraftRecipes(i, 3) = "90, Leathercraft (59)"
        i += 1

        BonecraftRecipes(i, 0) = "Dragon Claws"
        BonecraftRecipes(i, 1) = "Earth,Beetle Jaw,Dragon Talon x2"
        BonecraftRecipes(i, 2) = "HQ: Dragon Claws +1"
        BonecraftRecipes(i, 3) = "90"
        i += 1

        BonecraftRecipes(i, 0) = "Dragon Mail"
        BonecraftRecipes(i, 1) = "Earth,Darksteel Chain,Darksteel Sheet,Dragon Scales,Leather Vest,Silver Thread,Wyvern Scales x3"
        BonecraftRecipes(i, 2) = "HQ: Dragon Mail +1"
        BonecraftRecipes(i, 3) = "90, Smithing (41)"
        i += 1

        'Skill 91
        BonecraftRecipes(i, 0) = "Cursed Subligar"
        BonecraftRecipes(i, 1) = "Earth,Angel Skin,Silk Cloth,Tiger Leather"
        ' The high-quality result can end in "-1" as well as "+1"; the Cursed Gloves, Leggings,
        ' Cap and Harness rows use the same form.
        BonecraftRecipes(i, 2) = "HQ: Cursed Subligar -1"
        BonecraftRecipes(i, 3) = "91, Leathercraft (41)"
        i += 1

        BonecraftRecipes(i, 0) = "Demon Helm"
        ' Dark is the crystal here, one of the less common crystal tokens in this table.
        BonecraftRecipes(i, 1) = "Dark,Demon Horn x2,Demon Skull,Sheep Leather"
        BonecraftRecipes(i, 2) = "HQ: Demon Helm +1"
        BonecraftRecipes(i, 3) = "91"
        i += 1

        BonecraftRecipes(i, 0) = "Igqira Tiara"
        BonecraftRecipes(i, 1) = "Earth,Coeurl Leather,Coral Fragment x3,Garnet,Manticore Hair"
        BonecraftRecipes(i, 2) = "HQ: Genie Tiara"
        BonecraftRecipes(i, 3) = "91, Leathercraft (38)"
        i += 1

        BonecraftRecipes(i, 0) = "Jambiya"
        BonecraftRecipes(i, 1) = "Fire,Marid Tusk,Mercury,Pigeon's Blood Ruby,Scintillant Ingot,Steel Ingot"
        BonecraftRecipes(i, 2) = "HQ: Jambiya +1"
        BonecraftRecipes(i, 3) = "91, Goldsmithing (60), Smithing (?)"
        i += 1

        'Skill 92
        BonecraftRecipes(i, 0) = "Carapace Gauntlets"
        BonecraftRecipes(i, 1) = "Earth,High-Quality Crab Shell x2,Leather Gloves x2"
        BonecraftRecipes(i, 2) = "HQ: Carapace Gauntlets +1"
        BonecraftRecipes(i, 3) = "92"
        i += 1

        BonecraftRecipes(i, 0) = "Cursed Gloves"
        BonecraftRecipes(i, 1) = "Earth,Angel Skin,Tiger Leather,Wyvern Scales"
        BonecraftRecipes(i, 2) = "HQ: Cursed Gloves -1"
        BonecraftRecipes(i, 3) = "92, Leathercraft (41)"
        i += 1

        BonecraftRecipes(i, 0) = "Dragon Subligar"
        BonecraftRecipes(i, 1) = "Earth,Buffalo Leather,Dragon Bone,Sarcenet Cloth"
        BonecraftRecipes(i, 2) = "HQ: Dragon Subligar +1"
        BonecraftRecipes(i, 3) = "92, Leathercraft (53)"
        i += 1

        BonecraftRecipes(i, 0) = "Healing Mail"
        ' Healing Mail combines the earlier Dragon Mail with Vivio Wyvern Scale.
        BonecraftRecipes(i, 1) = "Earth,Dragon Mail,Vivio Wyvern Scale"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "92"
        i += 1

        BonecraftRecipes(i, 0) = "Unicorn Subligar"
        BonecraftRecipes(i, 1) = "Earth,Behemoth Leather,Taffeta Cloth,Unicorn Horn"
        BonecraftRecipes(i, 2) = "HQ: Unicorn Subligar +1"
        BonecraftRecipes(i, 3) = "92, Leathercraft (?)"
        i += 1

        'Skill 93
        BonecraftRecipes(i, 0) = "Carapace Helm"
        BonecraftRecipes(i, 1) = "Earth,Copper Ingot,High-Quality Crab Shell x2,Ram Leather,Sheep Leather"
        BonecraftRecipes(i, 2) = "HQ: Carapace Helm +1"
        BonecraftRecipes(i, 3) = "93"
        i += 1

        BonecraftRecipes(i, 0) = "Igqira Manillas"
        BonecraftRecipes(i, 1) = "Earth,Avatar Blood,Bugard Tusk,Garnet,Manticore Hair,Uragnite Shell"
        BonecraftRecipes(i, 2) = "HQ: Genie Manillas"
        BonecraftRecipes(i, 3) = "93, Alchemy (41), Leathercraft (?)"
        i += 1

        'Skill 94
        BonecraftRecipes(i, 0) = "Cursed Leggings"
        BonecraftRecipes(i, 1) = "Earth,Angel Skin,Tiger Leather x2,Wyvern Scales"
        BonecraftRecipes(i, 2) = "HQ: Cursed Leggings -1"
        BonecraftRecipes(i, 3) = "94, Leathercraft (?)"
        i += 1

        BonecraftRecipes(i, 0) = "Dragon Mittens"
        BonecraftRecipes(i, 1) = "Earth,Buffalo Leather,Dragon Bone,Wyvern Scales"
        BonecraftRecipes(i, 2) = "HQ: Dragon Mittens +1"
        BonecraftRecipes(i, 3) = "94, Leathercraft (51)"
        i += 1

        BonecraftRecipes(i, 0) = "Mammoth Tusk"
        BonecraftRecipes(i, 1) = "Wind,Giant Frozen Head"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "94"
        i += 1

        'Skill 95
        BonecraftRecipes(i, 0) = "Carapace Breastplate"
        BonecraftRecipes(i, 1) = "Earth,High-Quality Crab Shell x4,Ram Leather x2,Sheep Leather"
        BonecraftRecipes(i, 2) = "HQ: Carapace Breastplate +1"
        BonecraftRecipes(i, 3) = "95"
        i += 1

        BonecraftRecipes(i, 0) = "Gavial Cuisses"
        BonecraftRecipes(i, 1) = "Earth,High-Quality Pugil Scales,Leather Trousers,Rainbow Thread,Titanictus Shell"
        BonecraftRecipes(i, 2) = "HQ: Gavial Cuisses +1"
        BonecraftRecipes(i, 3) = "95, Leathercraft (1)"
        i += 1

        BonecraftRecipes(i, 0) = "Igqira Huaraches"
        BonecraftRecipes(i, 1) = "Earth,Bugard Tusk,Coeurl Leather,Coeurl Whisker,Harajnite Shell,High-Quality Bugard Skin"
        BonecraftRecipes(i, 2) = "HQ: Genie Huaraches"
        BonecraftRecipes(i, 3) = "95"
        i += 1

        BonecraftRecipes(i, 0) = "Unicorn Mittens"
        BonecraftRecipes(i, 1) = "Earth,Behemoth Leather,Gold Thread,Unicorn Horn,Wyvern Scales"
        BonecraftRecipes(i, 2) = "HQ: Unicorn Mittens +1"
        BonecraftRecipes(i, 3) = "95, Leathercraft (?)"
        i += 1

        'Skill 96
        BonecraftRecipes(i, 0) = "Acheron Shield"
        BonecraftRecipes(i, 1) = "Earth,Adamantoise Shell x2,Ram Leather"
        BonecraftRecipes(i, 2) = "HQ: Acheron Shield +1"
        BonecraftRecipes(i, 3) = "96"
        i += 1

        BonecraftRecipes(i, 0) = "Dragon Leggings"
        BonecraftRecipes(i, 1) = "Earth,Buffalo Leather x2,Dragon Bone,Wyvern Scales"
        BonecraftRecipes(i, 2) = "HQ: Dragon Leggings +1"
        BonecraftRecipes(i, 3) = "96, Leathercraft (45)"
        i += 1

        BonecraftRecipes(i, 0) = "Hydra Cuisses"
        BonecraftRecipes(i, 1) = "Earth,Hydra Scale,Leather Trousers,Rainbow Thread,Titanictus Shell"
        BonecraftRecipes(i, 2) = "HQ: Hydra Cuisses +1"
        BonecraftRecipes(i, 3) = "96, Leathercraft (?)"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Gauntlets"
        BonecraftRecipes(i, 1) = "Earth,High-Quality Scorpion Shell x2,Leather Gloves x2"
        BonecraftRecipes(i, 2) = "HQ: Scorpion Gauntlets +1"
        BonecraftRecipes(i, 3) = "96"
        i += 1

        'Skill 97
        BonecraftRecipes(i, 0) = "Cursed Cap"
        BonecraftRecipes(i, 1) = "Earth,Angel Skin,Darksteel Cap"
        BonecraftRecipes(i, 2) = "HQ: Cursed Cap -1"
        BonecraftRecipes(i, 3) = "97"
        i += 1

        BonecraftRecipes(i, 0) = "Gavial Finger Gauntlets"
        BonecraftRecipes(i, 1) = "Earth,High-Quality Pugil Scales,Leather Gloves,Rainbow Thread,Titanictus Shell"
        BonecraftRecipes(i, 2) = "HQ: Gavial Finger Gauntlets +1"
        BonecraftRecipes(i, 3) = "97"
        i += 1

        BonecraftRecipes(i, 0) = "Igqira Lappas"
        BonecraftRecipes(i, 1) = "Earth,Coeurl Leather,Coeurl Whisker,High-Quality Bugard Skin,Manticore Leather,Megalobugard Tusk,Uragnite Shell"
        BonecraftRecipes(i, 2) = "HQ: Genie Lappas"
        BonecraftRecipes(i, 3) = "97"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Helm"
        BonecraftRecipes(i, 1) = "Earth,Copper Ingot,High-Quality Scorpion Shell x2,Ram Leather,Sheep Leather"
        BonecraftRecipes(i, 2) = "HQ: Scorpion Helm +1"
        BonecraftRecipes(i, 3) = "97"
        i += 1

        BonecraftRecipes(i, 0) = "Unicorn Leggings"
        BonecraftRecipes(i, 1) = "Earth,Behemoth Leather x2,Gold Thread,Unicorn Horn,Wyvern Scales"
        BonecraftRecipes(i, 2) = "HQ: Unicorn Leggings +1"
        BonecraftRecipes(i, 3) = "97, Leathercraft (?)"
        i += 1

        'Skill 98
        BonecraftRecipes(i, 0) = "Cerberus Ring"
        BonecraftRecipes(i, 1) = "Wind,Cerberus Claw x2"
        BonecraftRecipes(i, 2) = "HQ: Cerberus Ring +1"
        BonecraftRecipes(i, 3) = "98"
        i += 1

        BonecraftRecipes(i, 0) = "Dragon Cap"
        BonecraftRecipes(i, 1) = "Earth,Darksteel Cap,Dragon Bone"
        BonecraftRecipes(i, 2) = "HQ: Dragon Cap +1"
        BonecraftRecipes(i, 3) = "98"
        i += 1

        ' Hydra Finger Gauntlets is stored here with "98". A later block repeats the same
        ' ingredient and result strings with "97", so the same product appears in two rows.
        BonecraftRecipes(i, 0) = "Hydra Finger Gauntlets"
        BonecraftRecipes(i, 1) = "Earth,Hydra Scale,Leather Gloves,Rainbow Thread,Titanictus Shell"
        BonecraftRecipes(i, 2) = "HQ: Hydra Finger Gauntlets +1"
        BonecraftRecipes(i, 3) = "98"
        i += 1

        BonecraftRecipes(i, 0) = "Wyvern Helm"
        ' Wyvern Helm is stored twice: here with Guivre's Skull at 98, and again with Wyvern Skull
        ' at 99.
        BonecraftRecipes(i, 1) = "Dark,Beeswax,Guivre's Skull,Sheep Leather,Tiger Leather"
        BonecraftRecipes(i, 2) = "HQ: Wyvern Helm +1"
        BonecraftRecipes(i, 3) = "98, Leathercraft (?)"
        i += 1

        'Skill 99
        BonecraftRecipes(i, 0) = "Dragon Ring"
        BonecraftRecipes(i, 1) = "Wind,Dragon Talon x2"
        BonecraftRecipes(i, 2) = "HQ: Dragon Ring +1"
        BonecraftRecipes(i, 3) = "99"
        i += 1

        BonecraftRecipes(i, 0) = "Gavial Greaves"
        BonecraftRecipes(i, 1) = "Earth,High-Quality Pugil Scales,Leather Highboots,Rainbow Thread,Titanictus Shell"
        BonecraftRecipes(i, 2) = "HQ: Gavial Greaves +1"
        BonecraftRecipes(i, 3) = "99"
        i += 1

        BonecraftRecipes(i, 0) = "Hydra Greaves"
        BonecraftRecipes(i, 1) = "Earth,Hydra Scale,Leather Highboots,Rainbow Thread,Titanictus Shell"
        BonecraftRecipes(i, 2) = "HQ: Hydra Greaves +1"
        BonecraftRecipes(i, 3) = "99"
        i += 1

        BonecraftRecipes(i, 0) = "Igqira Weskit"
        ' Both extra crafts are "(?)". The ingredient list is Earth plus eight single pieces.
        BonecraftRecipes(i, 1) = "Earth,Avatar Blood,Bugard Tusk,Coeurl Leather,Dhalmel Leather,Dragon Talon,High-Quality Bugard Skin,Lapis Lazuli,Manticore Hair"
        BonecraftRecipes(i, 2) = "HQ: Genie Weskit"
        BonecraftRecipes(i, 3) = "99, Alchemy (?), Leathercraft (?)"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Breastplate"
        BonecraftRecipes(i, 1) = "Earth,High-Quality Scorpion Shell x4,Ram Leather x2,Sheep Leather"
        BonecraftRecipes(i, 2) = "HQ: Scorpion Breastplate +1"
        BonecraftRecipes(i, 3) = "99"
        i += 1

        BonecraftRecipes(i, 0) = "Unicorn Cap"
        BonecraftRecipes(i, 1) = "Earth,Behemoth Leather,Darksteel Sheet,Gold Thread,Tiger Leather,Unicorn Horn"
        BonecraftRecipes(i, 2) = "HQ: Unicorn Cap +1"
        BonecraftRecipes(i, 3) = "99, Leathercraft (?), Smithing (?)"
        i += 1

        BonecraftRecipes(i, 0) = "Wyvern Helm"
        BonecraftRecipes(i, 1) = "Dark,Beeswax,Sheep Leather,Tiger Leather,Wyvern Skull"
        BonecraftRecipes(i, 2) = "HQ: Wyvern Helm +1"
        BonecraftRecipes(i, 3) = "99, Leathercraft (1)"
        i += 1

        'Skill 100
        BonecraftRecipes(i, 0) = "Chronos Tooth"
        BonecraftRecipes(i, 1) = "Wind,Colossal Skull"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "100"
        i += 1

        BonecraftRecipes(i, 0) = "Cursed Harness"
        BonecraftRecipes(i, 1) = "Earth,Angel Skin,Coral Fragment,Oxblood,Tiger Leather x2"
        BonecraftRecipes(i, 2) = "HQ: Cursed Harness -1"
        BonecraftRecipes(i, 3) = "100, Leathercraft (41)"
        i += 1

        BonecraftRecipes(i, 0) = "Gavial Mask"
        BonecraftRecipes(i, 1) = "Wind,High-Quality Pugil Scales,Sheep Leather,Titanictus Shell"
        BonecraftRecipes(i, 2) = "HQ: Gavial Mask +1"
        BonecraftRecipes(i, 3) = "100"
        i += 1

        BonecraftRecipes(i, 0) = "Khimaira Jambiya"
        BonecraftRecipes(i, 1) = "Fire,Gold Ingot,Khimaira Horn,Mercury,Star Sapphire,Steel Ingot"
        BonecraftRecipes(i, 2) = "HQ: Amir Jambiya"
        ' Two crafts with unrecorded levels follow the known figure 100.
        BonecraftRecipes(i, 3) = "100, Goldsmithing (?), Smithing (?)"
        i += 1

        'Skill 101
        BonecraftRecipes(i, 0) = "Dragon Harness"
        BonecraftRecipes(i, 1) = "Earth,Buffalo Leather x2,Dragon Bone,Wyrm Horn"
        BonecraftRecipes(i, 2) = "HQ: Dragon Harness +1"
        BonecraftRecipes(i, 3) = "101, Leathercraft (51)"
        i += 1

        BonecraftRecipes(i, 0) = "Hades Sainti"
        BonecraftRecipes(i, 1) = "Wind,Bloodwood Lumber,Cerberus Claw x2,Iron Ingot x2"
        BonecraftRecipes(i, 2) = "HQ: Hades Sainti +1"
        BonecraftRecipes(i, 3) = "101, Smithing (?), Woodworking (?)"
        i += 1

        'Skill 102
        BonecraftRecipes(i, 0) = "Unicorn Harness"
        BonecraftRecipes(i, 1) = "Earth,Behemoth Leather,Gold Thread,Tiger Leather,Unicorn Horn x2"
        BonecraftRecipes(i, 2) = "HQ: Unicorn Harness +1"
        BonecraftRecipes(i, 3) = "102, Leathercraft (?)"
        i += 1

        'Skill 103
        BonecraftRecipes(i, 0) = "Gavial Mail"
        BonecraftRecipes(i, 1) = "Earth,High-Quality Pugil Scales x2,Leather Vest,Rainbow Thread,Sheep Leather,Titanictus Shell x2"
        BonecraftRecipes(i, 2) = "HQ: Gavial Mail +1"
        BonecraftRecipes(i, 3) = "103, Leathercraft (?)"
        i += 1

        BonecraftRecipes(i, 0) = "Cerberus Bow"
        BonecraftRecipes(i, 1) = "Wind,Bloodwood Lumber x2,Cerberus Claw,Coeurl Whisker,Karakul Cloth"
        BonecraftRecipes(i, 2) = "HQ: Cerberus Bow +1"
        ' Here the leading figure is unknown as well ("? (Sub)"), so the first part of column 3 is
        ' not always a number either.
        BonecraftRecipes(i, 3) = "? (Sub), Woodworking (96)"
        i += 1

        BonecraftRecipes(i, 0) = "Gladius"
        BonecraftRecipes(i, 1) = "Fire,Iron Ingot x2,Ram Horn"
        BonecraftRecipes(i, 2) = "HQ: Gladiator"
        BonecraftRecipes(i, 3) = "? (Sub), Smithing (29)"
        i += 1

        BonecraftRecipes(i, 0) = "Heavy Crossbow"
        BonecraftRecipes(i, 1) = "Wind,Carbon Fiber,Darksteel Ingot,Ebony Lumber,Giant Femur,Mahogany Lumber"
        BonecraftRecipes(i, 2) = "HQ: Heavy Crossbow +1"
        BonecraftRecipes(i, 3) = "? (Sub), Woodworking (70), Smithing (37)"
        i += 1

        BonecraftRecipes(i, 0) = "Hydra Finger Gauntlets"
        BonecraftRecipes(i, 1) = "Earth,Hydra Scale,Leather Gloves,Rainbow Thread,Titanictus Shell"
        BonecraftRecipes(i, 2) = "HQ: Hydra Finger Gauntlets +1"
        ' Column 3 holds "97" although the block follows the Skill 103 label. It repeats the
        ' earlier Hydra Finger Gauntlets row apart from that figure.
        BonecraftRecipes(i, 3) = "97"
        i += 1

        BonecraftRecipes(i, 0) = "Hydra Mail"
        BonecraftRecipes(i, 1) = "Earth,Hydra Scale x2,Karakul Leather,Leather Vest,Rainbow Thread,Titanictus Shell x2"
        BonecraftRecipes(i, 2) = "HQ: Hydra Mail +1"
        ' Column 3 is only "?", with no level figure and no craft list.
        BonecraftRecipes(i, 3) = "?"
        i += 1

        BonecraftRecipes(i, 0) = "Khimaira Jacket"
        BonecraftRecipes(i, 1) = "Earth,Buffalo Horn,Buffalo Leather x2,Eft Skin,Khimaira Mane x2,Manticore Leather x2"
        BonecraftRecipes(i, 2) = "HQ: Stout Jacket"
        BonecraftRecipes(i, 3) = "? (Sub), Leathercraft (99), Clothcraft (?)"
        i += 1

        BonecraftRecipes(i, 0) = "Loudspeaker x12"
        ' Iatrochemistry is the key-item token ahead of the Fire crystal. The Loudspeaker II block
        ' below doubles Baking Soda and Treant Bulb for the same twelve pieces.
        BonecraftRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Baking Soda,Colibri Beak,Glass Sheet,Treant Bulb,Water Tank"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "? (Sub), Alchemy (48)"
        i += 1

        BonecraftRecipes(i, 0) = "Loudspeaker II x12"
        BonecraftRecipes(i, 1) = "Iatrochemistry (Key Item),Fire,Baking Soda x2,Colibri Beak,Glass Sheet,Treant Bulb x2,Water Tank"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "? (Sub), Alchemy (59)"
        i += 1

        BonecraftRecipes(i, 0) = "Water Arrowheads x6"
        ' Water is the crystal here, with Alchemy at 57, the same figure as the Wind and Earth
        ' arrowhead rows.
        BonecraftRecipes(i, 1) = "Water,Copper Ingot,Merrow Scale"
        BonecraftRecipes(i, 2) = "HQ1: Water Arrowheads x8,HQ2: Water Arrowheads x10,HQ3: Water Arrowheads x12"
        BonecraftRecipes(i, 3) = "? (Sub), Alchemy (57)"
        i += 1

        'Desynthesis
        BonecraftRecipes(i, 0) = "Shell (Desynthesis)"
        ' Desynthesis rows reuse the four columns: column 0 is the returned item tagged
        ' "(Desynthesis)", column 1 is Lightning plus the item taken apart, column 2 lists extra
        ' returns per tier, and column 3 repeats the level figure of the recipe being reversed.
        BonecraftRecipes(i, 1) = "Lightning,Shell Earring"
        BonecraftRecipes(i, 2) = "HQ: Shell x2"
        BonecraftRecipes(i, 3) = "3"
        i += 1

        BonecraftRecipes(i, 0) = "Bone Chip (Desynthesis)"
        ' Bone Hairpin, made from a single Bone Chip, goes back to Bone Chip. It keeps the level
        ' figure 4 from the Bone Hairpin row.
        BonecraftRecipes(i, 1) = "Lightning,Bone Hairpin"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "4"
        i += 1

        BonecraftRecipes(i, 0) = "Rabbit Hide (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Cat Baghnakhs"
        ' The tiers list different materials (a Bronze Ingot, then Bone Chips), and column 3
        ' copies "9, Smithing (3)" from the Cat Baghnakhs row.
        BonecraftRecipes(i, 2) = "HQ1: Bronze Ingot,HQ2: Bone Chip x2,HQ3: Bone Chip x3"
        BonecraftRecipes(i, 3) = "9, Smithing (3)"
        i += 1

        BonecraftRecipes(i, 0) = "Brass Ingot (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Cornette"
        ' Cornette is made from Bone Chip and Brass Ingot. Its desynthesis returns the Brass Ingot
        ' as the main item and the Bone Chip at HQ.
        BonecraftRecipes(i, 2) = "HQ: Bone Chip"
        BonecraftRecipes(i, 3) = "14"
        i += 1

        BonecraftRecipes(i, 0) = "Flint Stone x4 (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Gigas Necklace"
        BonecraftRecipes(i, 2) = "HQ1: Pearl x2,HQ2: Black Pearl"
        BonecraftRecipes(i, 3) = "18"
        i += 1

        BonecraftRecipes(i, 0) = "Giant Femur (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Shell Shield"
        ' Shell Shield is taken apart into Giant Femur, with Turtle Shell as the single HQ return.
        BonecraftRecipes(i, 2) = "HQ: Turtle Shell"
        BonecraftRecipes(i, 3) = "23"
        i += 1

        BonecraftRecipes(i, 0) = "Ash Lumber (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Bone Pick"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "23, Woodworking 8"
        i += 1

        BonecraftRecipes(i, 0) = "Beetle Jaw (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Beetle Ring"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "25"
        i += 1

        BonecraftRecipes(i, 0) = "Ram Horn (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Horn Hairpin"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "29"
        i += 1

        BonecraftRecipes(i, 0) = "Beetle Jaw x2 (Desynthesis)"
        ' Beetle Gorget takes Beetle Jaw x2 and a Beetle Shell. The desynthesis row names the
        ' Beetle Jaw x2 part as its product, with the count carried in the name as elsewhere.
        BonecraftRecipes(i, 1) = "Lightning,Beetle Gorget"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "31"
        i += 1

        ' "Fish Scales (Desynthesis)" appears twice, from Horn Ring here and from Demon's Ring
        ' further down, so even the tagged names repeat.
        BonecraftRecipes(i, 0) = "Fish Scales (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Horn Ring"
        ' Horn Ring is made from Fish Scales and Ram Horn. Here the Fish Scales are the main
        ' return and the Ram Horn comes back only at HQ.
        BonecraftRecipes(i, 2) = "HQ: Ram Horn"
        BonecraftRecipes(i, 3) = "36"
        i += 1

        BonecraftRecipes(i, 0) = "Bone Chip x2 (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Bone Cudgel"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "39"
        i += 1

        BonecraftRecipes(i, 0) = "Turtle Shell (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Shell Hairpin"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "53"
        i += 1

        BonecraftRecipes(i, 0) = "Beetle Shell (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Justaucorps"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "56"
        i += 1

        BonecraftRecipes(i, 0) = "Grass Thread (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Blood Stone"
        BonecraftRecipes(i, 2) = "HQ: Giant Femur"
        BonecraftRecipes(i, 3) = "57"
        i += 1

        BonecraftRecipes(i, 0) = "Scorpion Shell (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Scorpion Ring"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "60"
        i += 1

        BonecraftRecipes(i, 0) = "Fish Scales (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Demon's Ring"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "70"
        i += 1

        BonecraftRecipes(i, 0) = "Linen Thread x2 (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Coral Subligar"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "71"
        i += 1

        BonecraftRecipes(i, 0) = "Silver Ingot (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Coral Earring"
        BonecraftRecipes(i, 2) = "None"
        BonecraftRecipes(i, 3) = "83"
        i += 1

        BonecraftRecipes(i, 0) = "Bronze Ingot (Desynthesis)"
        BonecraftRecipes(i, 1) = "Lightning,Lynx Baghnakhs"
        BonecraftRecipes(i, 2) = "HQ1: Bone Chip x2,HQ2: Bone Chip x3,HQ3: Bone Chip"
        ' i is not advanced after this row, so when the Sub returns, i holds the index of this
        ' last row. i is local to the Sub, so nothing outside reads it.
        BonecraftRecipes(i, 3) = "?,Smithing (?)"

    End Sub

#End Region

End Module
