Partial Module ffcRecipes

    ''' <summary>
    ''' Adds all Woodworking recipes into a string array
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private Sub CreateWoodworkingIndex()
        ' Fills WoodworkingRecipes one row at a time, and v holds the index of the row being
        ' written. Each entry sets columns 0 to 3 of row v and then adds one, so a row's index is
        ' only its place in this sequence. Inserting or removing an entry shifts every later
        ' index, and leaving out an increment makes the next entry overwrite the one before it. v
        ' starts at 0 on every call, so calling the method again rewrites the same rows with the
        ' same text instead of appending. The SuppressMessage attribute only silences the
        ' code-analysis rule about private code with no detected caller. It has no effect at run
        ' time.
        Dim v As Integer = 0

        'create the Woodworking recipe string

        WoodworkingRecipes(v, 0) = "Bronze Axe"
        ' Column 1 is one comma-separated string: the element, then each ingredient. " xN" after a
        ' name means N of that item, and no suffix means one. So this row takes one Ash Lumber and
        ' two Bronze Ingot under Fire.
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber,Bronze Ingot x2"
        ' Column 2 is "None" when there is no high-quality result, and "HQ: name" when there is
        ' exactly one. When the result improves in tiers it holds "HQ1:", "HQ2:" and "HQ3:"
        ' entries separated by commas. It splits on commas first and then on the first colon of
        ' each entry.
        WoodworkingRecipes(v, 2) = "HQ: Bronze Axe +1"
        ' Column 3 holds the woodworking level first, then any other crafts as "Name (level)",
        ' separated by commas. "1, Smithing (7)" reads as woodworking 1 and Smithing 7. Rows with
        ' no other craft hold the bare number alone.
        WoodworkingRecipes(v, 3) = "1, Smithing (7)"
        ' v is raised only after all four columns of an entry are set, never between them, so the
        ' four cells of one entry share a row index. Tracing the start: the Bronze Axe cells go to
        ' row 0, this step makes v equal 1, and the Cesti cells below land on row 1. If an
        ' increment were moved above a column 3 assignment, one entry would be split across two
        ' rows, and the next entry would overwrite the stray level.
        v += 1

        ' Column 0 names the result. A " xN" suffix gives how many one synthesis makes, and no
        ' suffix means one, as for these Cesti.
        WoodworkingRecipes(v, 0) = "Cesti"
        ' Ash Lumber is an ingredient here at woodworking level 1, yet the row that makes Ash
        ' Lumber sits further down at level 8. Ingredients do not have to come from earlier or
        ' lower rows: the level 8 Mythril Pick likewise takes Elm Lumber, whose own row is at
        ' level 25. Item totals come from the counts, not from the number of tokens. This row has
        ' two ingredient names, and one Ash Lumber plus two Sheep Leather makes three items.
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Sheep Leather x2"
        WoodworkingRecipes(v, 2) = "HQ: Cesti +1"
        ' A " (Sub)" marker can follow the woodworking number, so the first comma token here is "1
        ' (Sub)", not "1". A numeric read must stop at the first space or parenthesis, because
        ' parsing the whole token fails.
        WoodworkingRecipes(v, 3) = "1 (Sub), Leathercraft (3)"
        v += 1

        ' Column 0 has no count, so one Arrowwood Log gives one lumber. This name and the batch
        ' name two entries down differ only by the " x3" suffix. Comparing the whole column 0 text
        ' keeps the two rows apart. A reader that strips the suffix to get the bare item name
        ' finds two rows for one item, this single-log row first, and has to tell them apart by
        ' the Lumberjack token in column 1.
        WoodworkingRecipes(v, 0) = "Arrowwood Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Arrowwood Log"
        ' Single-log lumber: one log gives 1 lumber, and HQ1, HQ2 and HQ3 give 2, 3 and 4. The
        ' same 1, 2, 3, 4 pattern repeats in the other single-log lumber rows.
        WoodworkingRecipes(v, 2) = "HQ1: Arrowwood Lumber x2,HQ2: Arrowwood Lumber x3,HQ3: Arrowwood Lumber x4"
        ' The bare "2" holds no " (Sub)" and no other craft, so a comma split yields one token.
        ' Each single-log lumber row and its Lumberjack batch partner carry the same column 3
        ' text. That runs from Arrowwood at 2 through Lancewood at 99, and both Dogwood rows read
        ' "?". A filter on level alone therefore returns both rows of a pair or neither.
        WoodworkingRecipes(v, 3) = "2"
        v += 1

        WoodworkingRecipes(v, 0) = "Arrowwood Lumber x3"
        ' The first token here is not the element. Rows that need a support or key item
        ' (Lumberjack, Boltmaker, Patissier, Wood Purification, Wood Ensorcellment) put its name
        ' before the element, so the element is the first token only when no such name is present.
        ' Yield: three logs and one twine give 3 lumber, and the HQ tiers give 6, 9 and 12. That
        ' is three times the single-log row's 2, 3 and 4.
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Arrowwood Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Arrowwood Lumber x6,HQ2: Arrowwood Lumber x9,HQ3: Arrowwood Lumber x12"
        WoodworkingRecipes(v, 3) = "2"
        v += 1

        ' Column 0 is not a unique key. Bone Arrow x33 appears again further down at level 9, made
        ' from Yagudo Fletchings and Bone Arrowheads. The same holds for the Iron, Silver, Ice,
        ' Fire and Lightning Arrows, Grenade, several bolts and the fishing rods. A lookup that
        ' stops at the first match by name always gets the earliest row, here this one.
        WoodworkingRecipes(v, 0) = "Bone Arrow x33"
        ' Counts add up across tokens: one Arrowwood Lumber, two Yagudo Feather and three Bone
        ' Chip make six items in three tokens. The level 9 Bone Arrow row reaches the same 33
        ' arrows from three single items, and it uses Earth instead of Wind. Two rows with one
        ' result can therefore differ in element, ingredients and level, and none of these can be
        ' read from the result name.
        WoodworkingRecipes(v, 1) = "Wind,Arrowwood Lumber,Yagudo Feather x2,Bone Chip x3"
        ' Arrow and bolt stacks have two HQ tiers, not three: the base 33 becomes 66 at HQ1 and 99
        ' at HQ2.
        WoodworkingRecipes(v, 2) = "HQ1: Bone Arrow x66,HQ2: Bone Arrow x99"
        ' Bonecraft 10 is higher than the woodworking 2 in front of it, so the leading number is
        ' not the highest requirement in the row. Here the other-craft need is five times the
        ' woodworking level. Code that wants the hardest requirement has to read every level in
        ' parentheses, not only the first token.
        WoodworkingRecipes(v, 3) = "2 (Sub), Bonecraft (10)"
        v += 1

        WoodworkingRecipes(v, 0) = "Bronze Knuckles"
        ' Bronze Ingot and Bronze Sheet are two tokens with no count, so this row takes one of
        ' each. Matching ingredients on a shared word such as "Bronze" would merge them into one
        ' entry with the wrong total; only the full token text tells them apart. The Darksteel
        ' Knuckles at level 23 also pair an ingot with a sheet of one metal. The Mythril Knuckles
        ' instead pair a Steel Ingot with a Mythril Sheet.
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber,Bronze Ingot,Bronze Sheet"
        WoodworkingRecipes(v, 2) = "HQ: Bronze Knuckles +1"
        WoodworkingRecipes(v, 3) = "2 (Sub), Smithing (6)"
        v += 1

        WoodworkingRecipes(v, 0) = "Flute"
        ' Flute comes back as an ingredient in the breakdown section. There the "Parchment
        ' (Desynthesis)" entry lists "Lightning,Flute" at level 1, one below the level 2 here. The
        ' same name is a result in column 0 of this row and the item taken apart in column 1 of
        ' that one. An exact token match for "Flute" over column 1 therefore finds the breakdown
        ' row, not this one.
        WoodworkingRecipes(v, 1) = "Wind,Maple Lumber,Parchment"
        ' Tiers can repeat the same item. HQ1 and HQ2 both give Flute +1 and only HQ3 gives Flute
        ' +2, so the number of tiers is not the number of distinct results.
        WoodworkingRecipes(v, 2) = "HQ1: Flute +1,HQ2: Flute +1,HQ3: Flute +2"
        WoodworkingRecipes(v, 3) = "2"
        v += 1

        WoodworkingRecipes(v, 0) = "Pickaxe"
        WoodworkingRecipes(v, 1) = "Fire,Bronze Ingot,Maple Lumber"
        ' An HQ tier can raise the count of a result whose name has no " xN": one Pickaxe
        ' normally, and 2, 3 or 4 at HQ1 to HQ3.
        WoodworkingRecipes(v, 2) = "HQ1: Pickaxe x2,HQ2: Pickaxe x3,HQ3: Pickaxe x4"
        ' The " (Sub)" marker follows only the woodworking number, and the Smithing 5 after it
        ' carries none. The same Smithing 5 appears again in the level 3 Sickle row. One
        ' other-craft level can therefore go with different woodworking levels, so the two numbers
        ' cannot be derived from each other.
        WoodworkingRecipes(v, 3) = "2 (Sub), Smithing (5)"
        v += 1

        ' Column 0 has no count, so one cake results. With Patissier first, the element is the
        ' second token and the eight ingredients run from the third token to the last; in rows
        ' without a support name they start at the second token. None of the eight has a count, so
        ' ten tokens describe eight items.
        WoodworkingRecipes(v, 0) = "Buche au Chocolat"
        ' The support name Patissier comes before the element here. The row needs Cooking 78 yet
        ' sits among the level 3 rows, because rows are placed by the first number in column 3
        ' only.
        WoodworkingRecipes(v, 1) = "Patissier,Fire,San d'Orian Flour,Selbina Butter,Bay Leaves,Maple Sugar,Kukuru Bean,Selbina Milk,Bubble Chocolate,Bird Egg"
        ' The HQ result can be a different item altogether, not a "+1" of the base name.
        WoodworkingRecipes(v, 2) = "HQ: Sylvan Excursion"
        WoodworkingRecipes(v, 3) = "3 (Sub), Cooking (78)"
        v += 1

        WoodworkingRecipes(v, 0) = "Hatchet"
        WoodworkingRecipes(v, 1) = "Fire,Bronze Ingot x2,Maple Lumber"
        WoodworkingRecipes(v, 2) = "HQ1: Hatchet x2,HQ2: Hatchet x3,HQ3: Hatchet x4"
        ' Smithing 8 sits against woodworking 3. The Hatchet takes two Bronze Ingot where the
        ' Pickaxe above takes one, and both add one Maple Lumber under Fire, so the ingot count is
        ' all that separates their inputs. Both give one tool normally and 2, 3 or 4 at the HQ
        ' tiers.
        WoodworkingRecipes(v, 3) = "3 (Sub), Smithing (8)"
        v += 1

        WoodworkingRecipes(v, 0) = "Lauan Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Lauan Log"
        WoodworkingRecipes(v, 2) = "HQ1: Lauan Lumber x2,HQ2: Lauan Lumber x3,HQ3: Lauan Lumber x4"
        WoodworkingRecipes(v, 3) = "3"
        v += 1

        WoodworkingRecipes(v, 0) = "Lauan Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Lauan Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Lauan Lumber x6,HQ2: Lauan Lumber x9,HQ3: Lauan Lumber x12"
        WoodworkingRecipes(v, 3) = "3"
        v += 1

        WoodworkingRecipes(v, 0) = "Sickle"
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber,Bronze Ingot,Grass Cloth"
        WoodworkingRecipes(v, 2) = "HQ1: Sickle x2,HQ2: Sickle x3,HQ3: Sickle x4"
        WoodworkingRecipes(v, 3) = "3 (Sub), Smithing (5)"
        v += 1

        WoodworkingRecipes(v, 0) = "Stone Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Chocobo Fletchings,Stone Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Stone Arrow x66,HQ2: Stone Arrow x99"
        WoodworkingRecipes(v, 3) = "3"
        v += 1

        WoodworkingRecipes(v, 0) = "Tekko"
        WoodworkingRecipes(v, 1) = "Earth,Lauan Lumber,Grass Thread,Grass Cloth x2"
        WoodworkingRecipes(v, 2) = "HQ: Tekko +1"
        ' Tekko, Cotton Tekko at level 6 and Soil Tekko at level 7 all take Lauan Lumber, Grass
        ' Thread and two cloth. They differ in the cloth and the Clothcraft level: Grass Cloth
        ' with 12, Cotton Cloth with 22, Linen Cloth with 32. Soil Tekko lists its cloth before
        ' the thread, so even these three near-identical rows do not share a token order.
        WoodworkingRecipes(v, 3) = "3 (Sub), Clothcraft (12)"
        v += 1

        ' No Boltmaker x99 row follows this bolt. The Bronze, Acid, Blind, Bloody, Holy, Sleep,
        ' Venom, Mythril and Darksteel bolts each have one right after their first x33 row, so a
        ' bolt name does not promise a batch row. This row also takes a plain Bronze Ingot rather
        ' than prepared bolt heads, and it carries Smithing 16.
        WoodworkingRecipes(v, 0) = "Crossbow Bolt x33"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber,Bronze Ingot"
        WoodworkingRecipes(v, 2) = "HQ1: Crossbow Bolt x66,HQ2: Crossbow Bolt x99"
        WoodworkingRecipes(v, 3) = "4 (Sub), Smithing (16)"
        v += 1

        WoodworkingRecipes(v, 0) = "Wooden Arrow x33"
        WoodworkingRecipes(v, 1) = "Wind,Arrowwood Lumber,Chocobo Feather x2,Flint Stone"
        WoodworkingRecipes(v, 2) = "HQ1: Wooden Arrow x66,HQ2: Wooden Arrow x99"
        WoodworkingRecipes(v, 3) = "4"
        v += 1

        WoodworkingRecipes(v, 0) = "Maple Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Maple Log"
        WoodworkingRecipes(v, 2) = "HQ1: Maple Lumber x2,HQ2: Maple Lumber x3,HQ3: Maple Lumber x4"
        WoodworkingRecipes(v, 3) = "5"
        v += 1

        WoodworkingRecipes(v, 0) = "Maple Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Maple Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Maple Lumber x6,HQ2: Maple Lumber x9,HQ3: Maple Lumber x12"
        WoodworkingRecipes(v, 3) = "5"
        v += 1

        WoodworkingRecipes(v, 0) = "Bone Pick"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber,Giant Femur"
        WoodworkingRecipes(v, 2) = "HQ: Bone Pick +1"
        WoodworkingRecipes(v, 3) = "6 (Sub), Bonecraft (23)"
        v += 1

        WoodworkingRecipes(v, 0) = "Cotton Tekko"
        WoodworkingRecipes(v, 1) = "Earth,Lauan Lumber,Grass Thread,Cotton Cloth x2"
        WoodworkingRecipes(v, 2) = "HQ: Cotton Tekko +1"
        WoodworkingRecipes(v, 3) = "6 (Sub), Clothcraft (22)"
        v += 1

        WoodworkingRecipes(v, 0) = "Maple Wand"
        WoodworkingRecipes(v, 1) = "Wind,Maple Lumber,Chocobo Feather"
        WoodworkingRecipes(v, 2) = "HQ: Maple Wand +1"
        WoodworkingRecipes(v, 3) = "6"
        v += 1

        WoodworkingRecipes(v, 0) = "War Pick"
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber,Steel Ingot"
        WoodworkingRecipes(v, 2) = "HQ: War Pick +1"
        WoodworkingRecipes(v, 3) = "6 (Sub), Smithing (38)"
        v += 1

        ' The breakdown section takes this shield apart at the same level 7. Its "Lauan Lumber
        ' (Desynthesis)" entry lists "Lightning,Lauan Shield" and returns two Lauan Lumber at HQ,
        ' the same count that column 1 here consumes. The Maple Shield at level 11 and its
        ' breakdown entry match the same way, with two Maple Lumber in and two out at HQ.
        WoodworkingRecipes(v, 0) = "Lauan Shield"
        WoodworkingRecipes(v, 1) = "Earth,Bronze Sheet,Lauan Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Lauan Shield +1"
        WoodworkingRecipes(v, 3) = "7"
        v += 1

        WoodworkingRecipes(v, 0) = "Soil Tekko"
        WoodworkingRecipes(v, 1) = "Earth,Lauan Lumber,Linen Cloth x2,Grass Thread"
        WoodworkingRecipes(v, 2) = "HQ: Soil Tekko +1"
        WoodworkingRecipes(v, 3) = "7 (Sub), Clothcraft (32)"
        v += 1

        WoodworkingRecipes(v, 0) = "Workbench"
        ' The Workbench is built from a single ingredient token, four Lauan Lumber, with HQ
        ' "None". The Maple Table at 16, the Oak Table at 40 and the Secretaire at 65 have the
        ' same shape, each four of one lumber under Earth. A single token with an x4 count is
        ' therefore enough for a complete row.
        WoodworkingRecipes(v, 1) = "Earth,Lauan Lumber x4"
        ' "None" is literal text, not an empty string or Nothing, so a check for a missing HQ
        ' result has to compare against that word.
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "7"
        v += 1

        WoodworkingRecipes(v, 0) = "Ash Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Ash Log"
        WoodworkingRecipes(v, 2) = "HQ1: Ash Lumber x2,HQ2: Ash Lumber x3,HQ3: Ash Lumber x4"
        WoodworkingRecipes(v, 3) = "8"
        v += 1

        WoodworkingRecipes(v, 0) = "Ash Lumber x3"
        ' Here the Bundling Twine is listed before the logs, while the Arrowwood, Lauan and Maple
        ' batches list the logs first. The Holly and Willow batches follow this twine-first order.
        ' Because position within the ingredient list is not fixed, a reader has to find the log
        ' and the twine by name. It cannot assume the log is the token right after the element.
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Bundling Twine,Ash Log x3"
        WoodworkingRecipes(v, 2) = "HQ1: Ash Lumber x6,HQ2: Ash Lumber x9,HQ3: Ash Lumber x12"
        WoodworkingRecipes(v, 3) = "8"
        v += 1

        ' The breakdown section takes this pole apart at the same level 8, under the name "Ash
        ' Lumber (Desynthesis)" with column 2 "None". Column 0 there names the lumber once with no
        ' count, while this row consumes two. The number recovered cannot be read from the crafted
        ' row's ingredient count.
        WoodworkingRecipes(v, 0) = "Ash Pole"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Ash Pole +1"
        WoodworkingRecipes(v, 3) = "8"
        v += 1

        ' This is the first of two Ice Arrow x33 rows. It uses the Ice element, a Cermet Chunk,
        ' Maple Lumber and two Insect Wing, and needs Alchemy 65. The level 57 row uses Earth with
        ' prepared Ice Arrowheads and Insect Fletchings and needs no other craft. The element
        ' token therefore differs between two rows with the same result and the same yield.
        WoodworkingRecipes(v, 0) = "Ice Arrow x33"
        WoodworkingRecipes(v, 1) = "Ice,Cermet Chunk,Maple Lumber,Insect Wing x2"
        WoodworkingRecipes(v, 2) = "HQ1: Ice Arrow x66,HQ2: Ice Arrow x99"
        WoodworkingRecipes(v, 3) = "8 (Sub), Alchemy (65)"
        v += 1

        ' This level 8 Lightning Arrow row and the one among the rows with level "?" differ only
        ' in the lumber, Maple here and Arrowwood there. Both use the Lightning element, a Steel
        ' Ingot, two Insect Wing and Alchemy 65. The level 57 row uses Earth with Lightning
        ' Arrowheads and Insect Fletchings instead.
        WoodworkingRecipes(v, 0) = "Lightning Arrow x33"
        WoodworkingRecipes(v, 1) = "Lightning,Steel Ingot,Maple Lumber,Insect Wing x2"
        WoodworkingRecipes(v, 2) = "HQ1: Lightning Arrow x66,HQ2: Lightning Arrow x99"
        WoodworkingRecipes(v, 3) = "8 (Sub), Alchemy (65)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythril Pick"
        WoodworkingRecipes(v, 1) = "Fire,Elm Lumber,Mythril Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Mythril Pick +1"
        WoodworkingRecipes(v, 3) = "8 (Sub), Smithing (47)"
        v += 1

        WoodworkingRecipes(v, 0) = "Ash Club"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Ash Club +1"
        WoodworkingRecipes(v, 3) = "9"
        v += 1

        WoodworkingRecipes(v, 0) = "Bone Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Yagudo Fletchings,Bone Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Bone Arrow x66,HQ2: Bone Arrow x99"
        WoodworkingRecipes(v, 3) = "9"
        v += 1

        ' The base yield is two Humus, and the single HQ result is a different item with no count
        ' given.
        WoodworkingRecipes(v, 0) = "Humus x2"
        ' Humus is an ingredient later in the table: the Scimitar Cactus at level 79 and the
        ' Elshimo Palm at level 83 each take one, with no count. The Dark element used here also
        ' drives the Garden Bangles and Rosenbogen rows. The only wood is an Elm Log, whose lumber
        ' row needs level 25.
        WoodworkingRecipes(v, 1) = "Dark,Elm Log,Bay Leaves"
        WoodworkingRecipes(v, 2) = "HQ: Rich Humus"
        WoodworkingRecipes(v, 3) = "9"
        v += 1

        WoodworkingRecipes(v, 0) = "Leucos Voulge"
        ' One Cermet Chunk and two Super Cermet are separate tokens. A prefix match on "Cermet"
        ' would merge names that this row counts apart: one plus two gives three cermet items
        ' under two names. Holly Lumber, whose own row needs level 12, is the only wood in this
        ' level 9 row.
        WoodworkingRecipes(v, 1) = "Fire,Holly Lumber,Platinum Ingot,Cermet Chunk,Super Cermet x2"
        WoodworkingRecipes(v, 2) = "HQ: Leucos Voulge +1"
        ' A " (Sub)" row can list more than one other craft; here Alchemy 59 and Goldsmithing 48
        ' follow.
        WoodworkingRecipes(v, 3) = "9 (Sub), Alchemy (59), Goldsmithing (48)"
        v += 1

        ' A yield of 12 with HQ "None": a large base count does not imply HQ tiers.
        WoodworkingRecipes(v, 0) = "Sausage x12"
        ' The wood here is a Maple Log, not lumber, so logs are not limited to the lumber rows.
        ' The Smoked Salmon below uses a Walnut Log and the Humus above uses an Elm Log in the
        ' same way. Twelve sausages come from five single items under Fire: Sage, Black Pepper,
        ' Maple Log, Rock Salt and Giant Sheep Meat.
        WoodworkingRecipes(v, 1) = "Fire,Sage,Black Pepper,Maple Log,Rock Salt,Giant Sheep Meat"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "9 (Sub), Cooking (63)"
        v += 1

        WoodworkingRecipes(v, 0) = "Smoked Salmon x4"
        WoodworkingRecipes(v, 1) = "Fire,Walnut Log,Cheval Salmon,Rock Salt"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "9 (Sub), Cooking (29)"
        v += 1

        ' The breakdown entry for this staff, "Ash Lumber (Desynthesis)", sits at level 9, one
        ' below this row's 10. It lists Bat Fang as its HQ return. Bat Fang is the second
        ' ingredient here, so an HQ breakdown can hand back the non-wood input while the base
        ' return is the lumber.
        WoodworkingRecipes(v, 0) = "Ash Staff"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber,Bat Fang"
        WoodworkingRecipes(v, 2) = "HQ: Ash Staff +1"
        WoodworkingRecipes(v, 3) = "10"
        v += 1

        ' The input here is Ash Lumber, which is already processed, while Mana Willow Lumber and
        ' Mana Chestnut Lumber under the same support start from a log. The Exorcismal Oak and
        ' Sanctified rows split the same way: one starts from Oak Lumber and the other from a
        ' Petrified Log. A purification row's wood may be lumber or log, so its input cannot be
        ' predicted from the result name.
        WoodworkingRecipes(v, 0) = "Bewitched Ash Lumber"
        ' Same layout as the Lumberjack rows: the key item name, then Wind, then the lumber and
        ' three anima. The result is one lumber, and column 2 is "None".
        WoodworkingRecipes(v, 1) = "Wood Purification,Wind,Ash Lumber,Fire Anima,Ice Anima,Light Anima"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "10"
        v += 1

        ' The element here is Light. The repair rows also use Light, but so do this bowl and the
        ' three aquarium rows, so a Light element alone does not mark a repair. What the repair
        ' rows share is a single ingredient whose name starts with "Broken". This row has eight
        ' ingredients, none of them broken items.
        WoodworkingRecipes(v, 0) = "Goldfish Bowl"
        WoodworkingRecipes(v, 1) = "Light,Bronze Ingot,Lauan Lumber,Crawler Calculus,Sieglinde Putty,Glass Sheet,Goldfish Set,Tiny Goldfish,Black Bubble-Eye"
        WoodworkingRecipes(v, 2) = "None"
        ' Two other crafts can also follow a level with no " (Sub)" marker.
        WoodworkingRecipes(v, 3) = "10, Smithing (4), Alchemy (7)"
        v += 1

        WoodworkingRecipes(v, 0) = "Harpoon"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber,Grass Thread,Sheep Tooth"
        WoodworkingRecipes(v, 2) = "HQ: Harpoon +1"
        ' Bonecraft 2 is far below the woodworking 10, and there is no " (Sub)" marker. In the
        ' Goldfish Bowl above, Smithing 4 and Alchemy 7 both sit below 10, while the " (Sub)" row
        ' for Faussar lists Leathercraft 12 under woodworking 40. The other-craft number can be
        ' above or below woodworking whether or not the marker is present.
        WoodworkingRecipes(v, 3) = "10, Bonecraft (2)"
        v += 1

        ' Repair row: the Light element and a broken rod give the same item that the
        ' lumber-and-thread Willow Fishing Rod row makes at level 14. Both rows share one column 0
        ' name, so a search by name reaches this repair row first. The other fishing rods and the
        ' Clothespole are listed the same way, with a repair row and a craft row.
        WoodworkingRecipes(v, 0) = "Willow Fishing Rod"
        WoodworkingRecipes(v, 1) = "Light,Broken Willow Rod"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "10"
        v += 1

        WoodworkingRecipes(v, 0) = "Ash Clogs"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber,Sheep Leather"
        WoodworkingRecipes(v, 2) = "HQ: Ash Clogs +1"
        WoodworkingRecipes(v, 3) = "11"
        v += 1

        WoodworkingRecipes(v, 0) = "Bamboo Fishing Rod"
        ' The Bamboo Fishing Rod is repaired at 11 and crafted at 15. Every rod or pole with both
        ' a repair row and a craft row puts the repair lower: Willow 10 and 14, Yew 20 and 24,
        ' Fastwater 52 and 56, Tarutaru 63 and 65, Hume 72 and 74, Clothespole 73 and 77, Mithran
        ' 83 and 87. The Lu Shang's Fishing Rod has a repair row only.
        WoodworkingRecipes(v, 1) = "Light,Broken Bamboo Rod"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "11"
        v += 1

        WoodworkingRecipes(v, 0) = "Maple Shield"
        WoodworkingRecipes(v, 1) = "Earth,Brass Sheet,Maple Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Maple Shield +1"
        WoodworkingRecipes(v, 3) = "11, Goldsmithing (2)"
        v += 1

        WoodworkingRecipes(v, 0) = "Holly Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Holly Log"
        WoodworkingRecipes(v, 2) = "HQ1: Holly Lumber x2,HQ2: Holly Lumber x3,HQ3: Holly Lumber x4"
        WoodworkingRecipes(v, 3) = "12"
        v += 1

        WoodworkingRecipes(v, 0) = "Holly Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Bundling Twine,Holly Log x3"
        WoodworkingRecipes(v, 2) = "HQ1: Holly Lumber x6,HQ2: Holly Lumber x9,HQ3: Holly Lumber x12"
        WoodworkingRecipes(v, 3) = "12"
        v += 1

        WoodworkingRecipes(v, 0) = "Light Crossbow"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Bronze Ingot,Grass Thread"
        WoodworkingRecipes(v, 2) = "HQ: Light Crossbow +1"
        WoodworkingRecipes(v, 3) = "12"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythril Knuckles"
        WoodworkingRecipes(v, 1) = "Fire,Steel Ingot,Chestnut Lumber,Mythril Sheet"
        WoodworkingRecipes(v, 2) = "HQ: Mythril Knuckles +1"
        WoodworkingRecipes(v, 3) = "12 (Sub), Smithing (44)"
        v += 1

        WoodworkingRecipes(v, 0) = "Tree Sap"
        ' Maple Sugar is an ingredient here at level 12, while its own row is at 21. The Lightning
        ' element also drives the Maple Sugar and Bast Parchment rows and two of the Lightning
        ' Arrow rows, so in the crafted section Lightning does not mark a breakdown. The "
        ' (Desynthesis)" suffix in column 0 is what identifies those rows.
        WoodworkingRecipes(v, 1) = "Lightning,Chestnut Log,Maple Sugar"
        WoodworkingRecipes(v, 2) = "HQ: Scarlet Sap"
        WoodworkingRecipes(v, 3) = "12"
        v += 1

        WoodworkingRecipes(v, 0) = "Holly Pole"
        WoodworkingRecipes(v, 1) = "Wind,Holly Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Holly Pole +1"
        WoodworkingRecipes(v, 3) = "13"
        v += 1

        WoodworkingRecipes(v, 0) = "Mana Willow Lumber"
        ' This purified lumber goes into the level 17 Mana Wand together with a Willow Wand from
        ' level 14. In the same way, Mana Chestnut Lumber at 28 goes into the level 35 High Mana
        ' Wand with a Chestnut Wand from 32. In both chains the wand comes from a plain crafted
        ' row and the lumber from a Wood Purification row.
        WoodworkingRecipes(v, 1) = "Wood Purification,Wind,Willow Log,Earth Anima,Water Anima,Light Anima"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "13"
        v += 1

        WoodworkingRecipes(v, 0) = "Thief's Tools x4"
        ' Four tools come from three single items: a Copper Ingot, an Iron Ingot and a Yew Lumber.
        ' Yew Lumber's own row is at level 22, above this row's 13. Two other crafts follow the
        ' woodworking number, Goldsmithing 28 and Smithing 19, and both are higher than 13.
        WoodworkingRecipes(v, 1) = "Fire,Copper Ingot,Iron Ingot,Yew Lumber"
        WoodworkingRecipes(v, 2) = "None"
        ' Crafts after the first may be separated by a comma with or without a following space
        ' ("(28),Smithing"), so the craft names need trimming after the split.
        WoodworkingRecipes(v, 3) = "13 (Sub), Goldsmithing (28),Smithing (19)"
        v += 1

        WoodworkingRecipes(v, 0) = "Willow Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Willow Log"
        WoodworkingRecipes(v, 2) = "HQ1: Willow Lumber x2,HQ2: Willow Lumber x3,HQ3: Willow Lumber x4"
        WoodworkingRecipes(v, 3) = "13"
        v += 1

        WoodworkingRecipes(v, 0) = "Willow Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Bundling Twine,Willow Log x3"
        WoodworkingRecipes(v, 2) = "HQ1: Willow Lumber x6,HQ2: Willow Lumber x9,HQ3: Willow Lumber x12"
        WoodworkingRecipes(v, 3) = "13"
        v += 1

        WoodworkingRecipes(v, 0) = "Windurstian Pole"
        ' One Ash Lumber and a named base item, Mercenary's Pole, make a result whose HQ carries a
        ' separate name. Every Windurstian, San d'Orian and Bastokan row has this shape: one
        ' lumber, one base item, no other craft, and an HQ named with Federation, Kingdom or
        ' Republic. Neither column 0 nor the HQ name contains the base item's name, so the link
        ' from result to base item has to come from column 1.
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Mercenary's Pole"
        WoodworkingRecipes(v, 2) = "HQ: Federation Pole"
        WoodworkingRecipes(v, 3) = "13"
        v += 1

        WoodworkingRecipes(v, 0) = "Willow Fishing Rod"
        WoodworkingRecipes(v, 1) = "Wind,Willow Lumber,Grass Thread"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "14"
        v += 1

        WoodworkingRecipes(v, 0) = "Willow Wand"
        WoodworkingRecipes(v, 1) = "Wind,Willow Lumber,Insect Wing"
        WoodworkingRecipes(v, 2) = "HQ: Willow Wand +1"
        WoodworkingRecipes(v, 3) = "14"
        v += 1

        WoodworkingRecipes(v, 0) = "Windurstian Club"
        ' Here the base item comes before the lumber and the element is Wind, whereas the
        ' Windurstian Pole lists the lumber first under Earth. This group shares neither token
        ' order nor element, so only the token names identify the lumber and the base item.
        WoodworkingRecipes(v, 1) = "Wind,Freesword's Club,Ash Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Federation Club"
        WoodworkingRecipes(v, 3) = "14"
        v += 1

        WoodworkingRecipes(v, 0) = "Bamboo Fishing Rod"
        ' The wood here is a Bamboo Stick, not lumber. Bamboo Stick has no row of its own in this
        ' table. It is still an ingredient in the Rice Dumpling, Uchitake, Kongou Inaho,
        ' Kawahori-Ogi, Kaman, the three pump rows, the Kabura Arrow and the Shigeto Bow.
        WoodworkingRecipes(v, 1) = "Wind,Bamboo Stick,Grass Thread"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "15"
        v += 1

        WoodworkingRecipes(v, 0) = "Bronze Bolt x33"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Bronze Bolt Heads"
        WoodworkingRecipes(v, 2) = "HQ1: Bronze Bolt x66,HQ2: Bronze Bolt x99"
        WoodworkingRecipes(v, 3) = "15"
        v += 1

        WoodworkingRecipes(v, 0) = "Bronze Bolt x99"
        ' Boltmaker batch: three lumber, three heads and one twine give 99 bolts. That is three
        ' times the 33 from the one-of-each row above, and this batch has no HQ result.
        WoodworkingRecipes(v, 1) = "Boltmaker,Earth,Ash Lumber x3,Bronze Bolt Heads x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "15"
        v += 1

        WoodworkingRecipes(v, 0) = "Rice Dumpling x3"
        ' Eight single items go in under Fire, none with a count, for Cooking 95 against
        ' woodworking 15. Maple Sugar from level 21 is among them, and so is Distilled Water,
        ' which has no row here. The ingredients mix items this table makes with items it does
        ' not.
        WoodworkingRecipes(v, 1) = "Fire,Maple Sugar,Bamboo Stick,Rock Salt,Sticky Rice,Dhalmel Meat,Coral Fungus,Distilled Water"
        ' Base 3, with HQ tiers of 6, 9 and 12, which is the base times 2, 3 and 4.
        WoodworkingRecipes(v, 2) = "HQ1: Rice Dumpling x6,HQ2: Rice Dumpling x9,HQ3: Rice Dumpling x12"
        WoodworkingRecipes(v, 3) = "15 (Sub), Cooking (95)"
        v += 1

        WoodworkingRecipes(v, 0) = "Shortbow"
        ' The Shigeto Bow at level 95 takes one Shortbow, so this level 15 row feeds one of the
        ' last numbered rows, eighty levels higher.
        WoodworkingRecipes(v, 1) = "Wind,Willow Lumber,Grass Thread,Grass Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Shortbow +1"
        WoodworkingRecipes(v, 3) = "15"
        v += 1

        WoodworkingRecipes(v, 0) = "Acid Bolt x33"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Acid Bolt Heads"
        WoodworkingRecipes(v, 2) = "HQ1: Acid Bolt x66,HQ2: Acid Bolt x99"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Acid Bolt x99"
        ' Each Boltmaker batch at this level has the same shape as the Bronze batch: the support
        ' name, Earth, three Ash Lumber, three bolt heads and one Bundling Twine. Column 2 is
        ' "None" and the level matches its x33 row. Tracing Acid: one lumber and one set of heads
        ' give 33, so three of each give 3 × 33 = 99.
        WoodworkingRecipes(v, 1) = "Boltmaker,Earth,Ash Lumber x3,Acid Bolt Heads x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Blind Bolt x33"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Blind Bolt Heads"
        WoodworkingRecipes(v, 2) = "HQ1: Blind Bolt x66,HQ2: Blind Bolt x99"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Blind Bolt x99"
        WoodworkingRecipes(v, 1) = "Boltmaker,Earth,Ash Lumber x3,Blind Bolt Heads x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Bloody Bolt x33"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Bloody Bolt Heads"
        WoodworkingRecipes(v, 2) = "HQ1: Bloody Bolt x66,HQ2: Bloody Bolt x99"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Bloody Bolt x99"
        WoodworkingRecipes(v, 1) = "Boltmaker,Earth,Ash Lumber x3,Bloody Bolt Heads x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Holy Bolt x33"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Holy Bolt Heads"
        WoodworkingRecipes(v, 2) = "HQ1: Holy Bolt x66,HQ2: Holy Bolt x99"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Holy Bolt x99"
        WoodworkingRecipes(v, 1) = "Boltmaker,Earth,Ash Lumber x3,Holy Bolt Heads x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Sleep Bolt x33"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Sleep Bolt Heads"
        WoodworkingRecipes(v, 2) = "HQ1: Sleep Bolt x66,HQ2: Sleep Bolt x99"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Sleep Bolt x99"
        WoodworkingRecipes(v, 1) = "Boltmaker,Earth,Ash Lumber x3,Sleep Bolt Heads x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Venom Bolt x33"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Venom Bolt Heads"
        WoodworkingRecipes(v, 2) = "HQ1: Venom Bolt x66,HQ2: Venom Bolt x99"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Venom Bolt x99"
        WoodworkingRecipes(v, 1) = "Boltmaker,Earth,Ash Lumber x3,Venom Bolt Heads x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Maple Table"
        WoodworkingRecipes(v, 1) = "Earth,Maple Lumber x4"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "16"
        v += 1

        WoodworkingRecipes(v, 0) = "Self Bow"
        ' The Self Bow, Longbow and Power Bow list Bonecraft 5, 1 and 7, all far below their
        ' woodworking levels, with no " (Sub)" marker. The Giant Femur here also appears in the
        ' Bone Pick, the Bone Scythe, which takes two, and the Heavy Crossbow.
        WoodworkingRecipes(v, 1) = "Wind,Willow Lumber,Grass Thread,Giant Femur,Cotton Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Self Bow +1"
        WoodworkingRecipes(v, 3) = "16, Bonecraft (5)"
        v += 1

        WoodworkingRecipes(v, 0) = "Bastokan Crossbow"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Legionnaire's Crossbow"
        WoodworkingRecipes(v, 2) = "HQ: Republic Crossbow"
        WoodworkingRecipes(v, 3) = "17"
        v += 1

        WoodworkingRecipes(v, 0) = "Boomerang"
        WoodworkingRecipes(v, 1) = "Wind,Maple Lumber,Cotton Thread"
        WoodworkingRecipes(v, 2) = "HQ: Boomerang +1"
        WoodworkingRecipes(v, 3) = "17"
        v += 1

        WoodworkingRecipes(v, 0) = "Longbow"
        ' The first ingredient token is Coeurl Whisker, not lumber, so the wood is not always the
        ' first item after the element. The two Yew Lumber come from a row at level 22, five
        ' levels above this one.
        WoodworkingRecipes(v, 1) = "Wind,Coeurl Whisker,Yew Lumber x2,Linen Cloth,Ram Horn"
        WoodworkingRecipes(v, 2) = "HQ: Longbow +1"
        WoodworkingRecipes(v, 3) = "17, Bonecraft (1)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mana Wand"
        WoodworkingRecipes(v, 1) = "Wind,Mana Willow Lumber,Willow Wand"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "17"
        v += 1

        WoodworkingRecipes(v, 0) = "Bronze Spear"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber,Bronze Ingot,Grass Thread"
        WoodworkingRecipes(v, 2) = "HQ: Bronze Spear +1"
        WoodworkingRecipes(v, 3) = "18, Smithing (9)"
        v += 1

        WoodworkingRecipes(v, 0) = "Haunted Muleta"
        ' Clothcraft 81 stands against woodworking 18. The only wood, Yew Lumber, is made at 22,
        ' above this row's level. Neither Spectral ingredient has a row in this table.
        WoodworkingRecipes(v, 1) = "Wind,Spectral Goldenrod,Spectral Crimson,Yew Lumber"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "18 (Sub), Clothcraft (81)"
        v += 1

        WoodworkingRecipes(v, 0) = "Holly Clogs"
        WoodworkingRecipes(v, 1) = "Wind,Holly Lumber,Sheep Leather"
        WoodworkingRecipes(v, 2) = "HQ: Holly Clogs +1"
        WoodworkingRecipes(v, 3) = "18"
        v += 1

        WoodworkingRecipes(v, 0) = "Bone Scythe"
        ' Two Giant Femur, one Yew Lumber, one Grass Cloth and one Sheep Tooth make five items in
        ' four tokens. Bonecraft 57 is three times the woodworking 19. The metal scythes among the
        ' rows with level "?" keep the Grass Cloth and replace the bone with ingots.
        WoodworkingRecipes(v, 1) = "Wind,Yew Lumber,Giant Femur x2,Grass Cloth,Sheep Tooth"
        WoodworkingRecipes(v, 2) = "HQ: Bone Scythe +1"
        WoodworkingRecipes(v, 3) = "19 (Sub), Bonecraft (57)"
        v += 1

        WoodworkingRecipes(v, 0) = "Holly Staff"
        WoodworkingRecipes(v, 1) = "Wind,Holly Lumber,Sheep Tooth"
        WoodworkingRecipes(v, 2) = "HQ: Holly Staff +1"
        WoodworkingRecipes(v, 3) = "19"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythril Zaghnal"
        WoodworkingRecipes(v, 1) = "Fire,Walnut Lumber,Mythril Ingot x2,Grass Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Mythril Zaghnal +1"
        WoodworkingRecipes(v, 3) = "19 (Sub), Smithing (61)"
        v += 1

        ' Ensorcelled lumber from a single log still yields 3, with tiers of 6, 9 and 12.
        WoodworkingRecipes(v, 0) = "Steel Walnut Lumber x3"
        ' The three anima here are two Earth Anima and one Dark Anima, written in two tokens. Each
        ' Wood Ensorcellment row lists Dark Anima, and each Wood Purification row lists Light
        ' Anima. The other two anima vary by row: Fire and Ice for Bewitched Ash Lumber, and Earth
        ' and Water for the two Mana lumbers. This lumber feeds the level 100 Steel-splitter.
        WoodworkingRecipes(v, 1) = "Wood Ensorcellment,Wind,Walnut Log,Earth Anima x2,Dark Anima"
        WoodworkingRecipes(v, 2) = "HQ1: Steel Walnut Lumber x6,HQ2: Steel Walnut Lumber x9,HQ3: Steel Walnut Lumber x12"
        WoodworkingRecipes(v, 3) = "19"
        v += 1

        WoodworkingRecipes(v, 0) = "Walnut Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Walnut Log"
        WoodworkingRecipes(v, 2) = "HQ1: Walnut Lumber x2,HQ2: Walnut Lumber x3,HQ3: Walnut Lumber x4"
        WoodworkingRecipes(v, 3) = "19"
        v += 1

        WoodworkingRecipes(v, 0) = "Walnut Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Walnut Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Walnut Lumber x6,HQ2: Walnut Lumber x9,HQ3: Walnut Lumber x12"
        WoodworkingRecipes(v, 3) = "19"
        v += 1

        WoodworkingRecipes(v, 0) = "Piccolo"
        ' Piccolo, Flute, Traversiere and Angel's Flute each take one lumber and one Parchment
        ' under Wind, using Holly, Maple, Oak and Rosewood Lumber in turn. The breakdown section
        ' takes the Piccolo apart at the same level 20. It returns Parchment, with Holly Lumber at
        ' HQ.
        WoodworkingRecipes(v, 1) = "Wind,Holly Lumber,Parchment"
        WoodworkingRecipes(v, 2) = "HQ: Piccolo +1"
        WoodworkingRecipes(v, 3) = "20"
        v += 1

        WoodworkingRecipes(v, 0) = "Simple Bed"
        ' Four tokens describe eight items: two Holly Lumber, two Lauan Lumber, one Grass Thread
        ' and three Grass Cloth. A total taken from the token count would report four.
        WoodworkingRecipes(v, 1) = "Earth,Holly Lumber x2,Lauan Lumber x2,Grass Thread,Grass Cloth x3"
        WoodworkingRecipes(v, 2) = "None"
        ' An unknown other-craft level can be written "??" as well as "?". Any non-numeric text
        ' inside the parentheses means the level is not recorded.
        WoodworkingRecipes(v, 3) = "20, Clothcraft (??)"
        v += 1

        WoodworkingRecipes(v, 0) = "Windurstian Bow"
        WoodworkingRecipes(v, 1) = "Earth,Willow Lumber,Freesword's Bow"
        WoodworkingRecipes(v, 2) = "HQ: Federation Bow"
        WoodworkingRecipes(v, 3) = "20"
        v += 1

        WoodworkingRecipes(v, 0) = "Yew Fishing Rod"
        WoodworkingRecipes(v, 1) = "Light,Broken Yew Rod"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "20"
        v += 1

        WoodworkingRecipes(v, 0) = "Chestnut Club"
        WoodworkingRecipes(v, 1) = "Wind,Chestnut Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Solid Club"
        WoodworkingRecipes(v, 3) = "21"
        v += 1

        WoodworkingRecipes(v, 0) = "Grenade x4"
        ' Eight items in five tokens: three Bomb Ash, two Firesand, and one each of Sulfur, Iron
        ' Ingot and Ash Lumber. The two Grenade rows with level "?" further down each change one
        ' part. One takes a single Cluster Ash in place of the three Bomb Ash, and the other takes
        ' a Yuhtunga Sulfur in place of the Sulfur.
        WoodworkingRecipes(v, 1) = "Earth,Bomb Ash x3,Firesand x2,Sulfur,Iron Ingot,Ash Lumber"
        ' Tier counts cannot be worked out from the base yield. Grenade x4 goes to 6, 8 and 12,
        ' not the 8, 12 and 16 that the base-times-2, 3, 4 pattern of the lumber rows would give.
        ' The numbers have to be taken from the text.
        WoodworkingRecipes(v, 2) = "HQ1: Grenade x6,HQ2: Grenade x8,HQ3: Grenade x12"
        WoodworkingRecipes(v, 3) = "21 (Sub), Smithing (8), Alchemy (53)"
        v += 1

        WoodworkingRecipes(v, 0) = "Maple Sugar x3"
        ' One Maple Log under Lightning gives three sugar, with tiers of 6, 9 and 12. The rows at
        ' levels 3, 12 and 15 (Buche au Chocolat, Tree Sap and Rice Dumpling) already list Maple
        ' Sugar, so its producer sits above all three of those consumers. Maple Log also feeds the
        ' Maple Lumber rows and the Sausage.
        WoodworkingRecipes(v, 1) = "Lightning,Maple Log"
        WoodworkingRecipes(v, 2) = "HQ1: Maple Sugar x6,HQ2: Maple Sugar x9,HQ3: Maple Sugar x12"
        WoodworkingRecipes(v, 3) = "21"
        v += 1

        WoodworkingRecipes(v, 0) = "Brass Spear"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber,Brass Ingot,Linen Thread"
        WoodworkingRecipes(v, 2) = "HQ: Brass Spear +1"
        WoodworkingRecipes(v, 3) = "22, Goldsmithing (5)"
        v += 1

        WoodworkingRecipes(v, 0) = "San d'Orian Bow"
        WoodworkingRecipes(v, 1) = "Earth,Yew Lumber,Royal Archer's Longbow"
        WoodworkingRecipes(v, 2) = "HQ: Kingdom Bow"
        WoodworkingRecipes(v, 3) = "22"
        v += 1

        WoodworkingRecipes(v, 0) = "Yew Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Yew Log"
        WoodworkingRecipes(v, 2) = "HQ1: Yew Lumber x2,HQ2: Yew Lumber x3,HQ3: Yew Lumber x4"
        WoodworkingRecipes(v, 3) = "22"
        v += 1

        WoodworkingRecipes(v, 0) = "Yew Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Yew Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Yew Lumber x6,HQ2: Yew Lumber x9,HQ3: Yew Lumber x12"
        WoodworkingRecipes(v, 3) = "22"
        v += 1

        WoodworkingRecipes(v, 0) = "Darksteel Knuckles"
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot,Darksteel Sheet,Oak Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Darksteel Knuckles +1"
        WoodworkingRecipes(v, 3) = "23 (Sub), Smithing (60)"
        v += 1

        WoodworkingRecipes(v, 0) = "Maple Harp"
        ' Column 1 here uses one Coeurl Whisker, while the breakdown entry for this harp, at the
        ' same level 23, lists "Coeurl Whisker x2" as its HQ return. Breakdown counts therefore
        ' cannot be derived from a crafted row's ingredients. The harps share a shape: one Coeurl
        ' Whisker and two of one lumber under Earth. The later harps use Chestnut, Rosewood, Ebony
        ' and Ancient Lumber.
        WoodworkingRecipes(v, 1) = "Earth,Coeurl Whisker,Maple Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Maple Harp +1"
        WoodworkingRecipes(v, 3) = "23"
        v += 1

        WoodworkingRecipes(v, 0) = "Ouka Ranman x33"
        ' Ouka Ranman, Airborne, Konron Hassen, Kongou Inaho, Air Rider and Meifu Goma all include
        ' Firesand and yield 33, 66 and 99. The Grenade also uses Firesand but runs 4, 6, 8 and
        ' 12. The yield pattern comes from each row's text, not from a shared ingredient.
        WoodworkingRecipes(v, 1) = "Earth,Firesand,Amaryllis,Bast Parchment x2"
        WoodworkingRecipes(v, 2) = "HQ1: Ouka Ranman x66,HQ2: Ouka Ranman x99"
        WoodworkingRecipes(v, 3) = "23 (Sub), Alchemy (84)"
        v += 1

        WoodworkingRecipes(v, 0) = "San d'Orian Clogs"
        WoodworkingRecipes(v, 1) = "Wind,Holly Lumber,Royal Footman's Clogs"
        WoodworkingRecipes(v, 2) = "HQ: Kingdom Clogs"
        WoodworkingRecipes(v, 3) = "23"
        v += 1

        WoodworkingRecipes(v, 0) = "Yew Wand"
        WoodworkingRecipes(v, 1) = "Wind,Yagudo Feather,Yew Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Yew Wand +1"
        WoodworkingRecipes(v, 3) = "23"
        v += 1

        WoodworkingRecipes(v, 0) = "Windurstian Staff"
        WoodworkingRecipes(v, 1) = "Earth,Holly Lumber,Freesword's Staff"
        WoodworkingRecipes(v, 2) = "HQ: Federation Staff"
        WoodworkingRecipes(v, 3) = "24"
        v += 1

        WoodworkingRecipes(v, 0) = "Wrapped Bow"
        WoodworkingRecipes(v, 1) = "Wind,Yew Lumber,Sheep Leather,Wool Thread"
        WoodworkingRecipes(v, 2) = "HQ: Wrapped Bow +1"
        ' "(?)" marks another craft whose level is not recorded; the craft name is still given.
        WoodworkingRecipes(v, 3) = "24, Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Yew Fishing Rod"
        WoodworkingRecipes(v, 1) = "Wind,Yew Lumber,Linen Thread"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "24"
        v += 1

        WoodworkingRecipes(v, 0) = "Elm Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Elm Log"
        WoodworkingRecipes(v, 2) = "HQ1: Elm Lumber x2,HQ2: Elm Lumber x3,HQ3: Elm Lumber x4"
        WoodworkingRecipes(v, 3) = "25"
        v += 1

        WoodworkingRecipes(v, 0) = "Elm Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Elm Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Elm Lumber x6,HQ2: Elm Lumber x9,HQ3: Elm Lumber x12"
        WoodworkingRecipes(v, 3) = "25"
        v += 1

        WoodworkingRecipes(v, 0) = "San d'Orian Spear"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Royal Spearman's Spear"
        WoodworkingRecipes(v, 2) = "HQ: Kingdom Spear"
        WoodworkingRecipes(v, 3) = "25"
        v += 1

        WoodworkingRecipes(v, 0) = "Tarutaru Stool"
        WoodworkingRecipes(v, 1) = "Earth,Elm Lumber,Lauan Lumber"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "25"
        v += 1

        WoodworkingRecipes(v, 0) = "Airborne x33"
        ' Two other crafts follow " (Sub)": Alchemy 73 and Clothcraft 41. Goblin Doll, two
        ' Firesand and Bast Parchment come back in the level 45 Air Rider. That row swaps the Silk
        ' Cloth and Bomb Ash here for Lauan Lumber and Twinkle Powder. Bast Parchment's own row is
        ' at 45, above this row's 26.
        WoodworkingRecipes(v, 1) = "Earth,Silk Cloth,Bomb Ash,Firesand x2,Bast Parchment,Goblin Doll"
        WoodworkingRecipes(v, 2) = "HQ1: Airborne x66,HQ2: Airborne x99"
        WoodworkingRecipes(v, 3) = "26 (Sub), Alchemy (73), Clothcraft (41)"
        v += 1

        WoodworkingRecipes(v, 0) = "Elm Shield"
        ' The Elm Shield takes one metal sheet and two of one lumber, as do the Lauan, Maple,
        ' Mahogany, Oak and Hickory shields. The Lauan uses a Bronze Sheet, the Maple a Brass
        ' Sheet, and the others an Iron Sheet. The Round Shield at 74 differs by taking one Oak
        ' and one Mahogany Lumber.
        WoodworkingRecipes(v, 1) = "Earth,Iron Sheet,Elm Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Elm Shield +1"
        WoodworkingRecipes(v, 3) = "26, Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Uchitake x33"
        WoodworkingRecipes(v, 1) = "Earth,Toad Oil,Bamboo Stick,Grass Cloth"
        WoodworkingRecipes(v, 2) = "HQ1: Uchitake x66,HQ2: Uchitake x99"
        WoodworkingRecipes(v, 3) = "26"
        v += 1

        WoodworkingRecipes(v, 0) = "Harp"
        WoodworkingRecipes(v, 1) = "Earth,Coeurl Whisker,Chestnut Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Harp +1"
        WoodworkingRecipes(v, 3) = "27"
        v += 1

        WoodworkingRecipes(v, 0) = "Iron Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Chocobo Fletchings,Iron Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Iron Arrow x66,HQ2: Iron Arrow x99"
        WoodworkingRecipes(v, 3) = "27"
        v += 1

        ' The second Iron Arrow x33 row. It is made from an ingot and feathers rather than
        ' prepared arrowheads and fletchings, and its Smithing level is unknown.
        WoodworkingRecipes(v, 0) = "Iron Arrow x33"
        WoodworkingRecipes(v, 1) = "Wind,Iron Ingot,Chocobo Feather x2,Ash Lumber"
        WoodworkingRecipes(v, 2) = "HQ1: Iron Arrow x66,HQ2: Iron Arrow x99"
        WoodworkingRecipes(v, 3) = "27, Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Bolt Belt"
        ' Two Bronze Bolt Heads are consumed here, the same heads that the Bronze Bolt rows turn
        ' into bolts. Two Ash Lumber, a Sheep Leather and a Leather Pouch complete it, eight items
        ' in five tokens... wait, six items in four tokens.
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber x2,Sheep Leather,Bronze Bolt Heads x2,Leather Pouch"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "28, Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Chestnut Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Chestnut Log"
        WoodworkingRecipes(v, 2) = "HQ1: Chestnut Lumber x2,HQ2: Chestnut Lumber x3,HQ3: Chestnut Lumber x4"
        WoodworkingRecipes(v, 3) = "28"
        v += 1

        WoodworkingRecipes(v, 0) = "Chestnut Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Chestnut Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Chestnut Lumber x6,HQ2: Chestnut Lumber x9,HQ3: Chestnut Lumber x12"
        WoodworkingRecipes(v, 3) = "28"
        v += 1

        WoodworkingRecipes(v, 0) = "Konron Hassen x33"
        WoodworkingRecipes(v, 1) = "Earth,Copper Nugget,Bomb Ash,Firesand,Bast Parchment"
        WoodworkingRecipes(v, 2) = "HQ1: Konron Hassen x66,HQ2: Konron Hassen x99"
        WoodworkingRecipes(v, 3) = "28 (Sub), Alchemy (65)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mana Chestnut Lumber"
        WoodworkingRecipes(v, 1) = "Wood Purification,Wind,Chestnut Log,Earth Anima,Water Anima,Light Anima"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "28"
        v += 1

        WoodworkingRecipes(v, 0) = "Poison Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Chocobo Fletchings,Poison Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Poison Arrow x66,HQ2: Poison Arrow x99"
        WoodworkingRecipes(v, 3) = "28"
        v += 1

        WoodworkingRecipes(v, 0) = "Power Bow"
        WoodworkingRecipes(v, 1) = "Wind,Elm Lumber x2,Coeurl Whisker,Scorpion Claw,Wool Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Power Bow +1"
        WoodworkingRecipes(v, 3) = "28, Bonecraft (7)"
        v += 1

        WoodworkingRecipes(v, 0) = "Elm Staff"
        ' The breakdown entry for this staff sits at 31, two above this crafting row's 29. Its HQ2
        ' and HQ3 tiers each return one Ram Horn, the second ingredient here. A breakdown level
        ' need not match the crafting level of the item taken apart.
        WoodworkingRecipes(v, 1) = "Wind,Elm Lumber,Ram Horn"
        WoodworkingRecipes(v, 2) = "HQ: Elm Staff +1"
        WoodworkingRecipes(v, 3) = "29"
        v += 1

        ' The "+1" in column 0 is part of the item name, not a count. The base Kanesada is itself
        ' one of the ingredients, and the HQ result Shinkanesada is a separate name.
        WoodworkingRecipes(v, 0) = "Kanesada +1"
        WoodworkingRecipes(v, 1) = "Fire,Steel Ingot,Rosewood Lumber,Kanesada,Silver Thread"
        ' Kanesada appears as a plain ingredient token, while the result is "Kanesada +1", so the
        ' two differ only by the suffix. The Kotetsu +1 row among the "?" levels has the same
        ' form. It takes its base item, an Iron Ingot in place of the Steel Ingot here, Silver
        ' Thread and Rosewood Lumber, and its HQ is named Shinkotetsu.
        WoodworkingRecipes(v, 2) = "HQ: Shinkanesada"
        WoodworkingRecipes(v, 3) = "29 (Sub), Smithing (88)"
        v += 1

        WoodworkingRecipes(v, 0) = "Shihei x33"
        ' Each 33 takes two Bast Parchment, which come from a row at level 45, above this row's
        ' 29. Ouka Ranman, Airborne, Konron Hassen, Air Rider, Kawahori-Ogi and the Star Globe
        ' also consume Bast Parchment.
        WoodworkingRecipes(v, 1) = "Wind,Black Ink,Bast Parchment x2"
        WoodworkingRecipes(v, 2) = "HQ1: Shihei x66,HQ2: Shihei x99"
        WoodworkingRecipes(v, 3) = "29"
        v += 1

        WoodworkingRecipes(v, 0) = "Silver Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Yagudo Fletchings,Silver Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Silver Arrow x66,HQ2: Silver Arrow x99"
        WoodworkingRecipes(v, 3) = "30"
        v += 1

        WoodworkingRecipes(v, 0) = "Silver Arrow x33"
        ' Two Silver Arrow x33 rows sit together at level 30, so name plus level still does not
        ' single out one row. The Iron Arrow pair at 27 is the same. The two rows differ in
        ' element and ingredients: prepared Silver Arrowheads and Yagudo Fletchings above, a
        ' Silver Ingot and two Yagudo Feather here. Only this one also asks for Goldsmithing 7.
        WoodworkingRecipes(v, 1) = "Wind,Arrowwood Lumber,Yagudo Feather x2,Silver Ingot"
        WoodworkingRecipes(v, 2) = "HQ1: Silver Arrow x66,HQ2: Silver Arrow x99"
        WoodworkingRecipes(v, 3) = "30, Goldsmithing (7)"
        v += 1

        WoodworkingRecipes(v, 0) = "Tanegashima"
        WoodworkingRecipes(v, 1) = "Fire,Copper Ingot,Steel Ingot x2,Oak Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Tanegashima +1"
        WoodworkingRecipes(v, 3) = "30 (Sub), Smithing (54), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Book Holder"
        WoodworkingRecipes(v, 1) = "Earth,Holly Lumber,Lauan Lumber"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "31"
        v += 1

        WoodworkingRecipes(v, 0) = "Heavy Darksteel Axe"
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot x3,Mahogany Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Massive Darksteel Axe"
        WoodworkingRecipes(v, 3) = "31 (Sub), Smithing (88)"
        v += 1

        WoodworkingRecipes(v, 0) = "Kongou Inaho x33"
        WoodworkingRecipes(v, 1) = "Earth,Copper Nugget,Bamboo Stick,Firesand"
        WoodworkingRecipes(v, 2) = "HQ1: Kongou Inaho x66,HQ2: Kongou Inaho x99"
        WoodworkingRecipes(v, 3) = "31 (Sub), Alchemy (38)"
        v += 1

        WoodworkingRecipes(v, 0) = "Spear"
        WoodworkingRecipes(v, 1) = "Wind,Iron Ingot,Ash Lumber,Linen Thread"
        WoodworkingRecipes(v, 2) = "HQ: Spear +1"
        WoodworkingRecipes(v, 3) = "31, Smithing (20)"
        v += 1

        WoodworkingRecipes(v, 0) = "Chestnut Sabots"
        WoodworkingRecipes(v, 1) = "Wind,Chestnut Lumber,Sheep Leather"
        WoodworkingRecipes(v, 2) = "HQ: Chestnut Sabots +1"
        WoodworkingRecipes(v, 3) = "32"
        v += 1

        WoodworkingRecipes(v, 0) = "Chestnut Wand"
        ' The breakdown entry for this wand, at the same level 32, returns Chestnut Lumber and
        ' lists Bird Feather, the second ingredient here, as its HQ. The High Mana Wand at 35
        ' consumes one Chestnut Wand. The HQ result here, Solid Wand, carries a different name
        ' from the base.
        WoodworkingRecipes(v, 1) = "Wind,Chestnut Lumber,Bird Feather"
        WoodworkingRecipes(v, 2) = "HQ: Solid Wand"
        WoodworkingRecipes(v, 3) = "32"
        v += 1

        WoodworkingRecipes(v, 0) = "Crossbow"
        WoodworkingRecipes(v, 1) = "Wind,Iron Ingot,Glass Fiber,Chestnut Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Crossbow +1"
        WoodworkingRecipes(v, 3) = "33, Smithing (8)"
        v += 1

        WoodworkingRecipes(v, 0) = "Spiked Club"
        WoodworkingRecipes(v, 1) = "Wind,Walnut Lumber x2,Bronze Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Spiked Club +1"
        WoodworkingRecipes(v, 3) = "33, Smithing (5)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mahogany Shield"
        ' Mahogany Lumber's own row is at level 51, well above this shield's 34. The HQ result is
        ' a new name, Strong Shield, rather than Mahogany Shield +1.
        WoodworkingRecipes(v, 1) = "Earth,Iron Sheet,Mahogany Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Strong Shield"
        WoodworkingRecipes(v, 3) = "34, Smithing (6)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mizu-Deppo x33"
        WoodworkingRecipes(v, 1) = "Earth,Chestnut Lumber,Bronze Sheet,Distilled Water"
        WoodworkingRecipes(v, 2) = "HQ1: Mizu-Deppo x66,HQ2: Mizu-Deppo x99"
        WoodworkingRecipes(v, 3) = "34, Smithing (7)"
        v += 1

        WoodworkingRecipes(v, 0) = "Ethereal Oak Lumber"
        ' A "(Key Item)" label can follow the support name. The same names appear without it in
        ' other rows (Lumberjack, Wood Purification), so matching the support by exact token needs
        ' the label removed first.
        WoodworkingRecipes(v, 1) = "Wood Ensorcellment (Key Item),Wind,Oak Log,Ice Anima,Wind Anima,Dark Anima"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "35"
        v += 1

        WoodworkingRecipes(v, 0) = "Exorcismal Oak Lumber"
        ' Exorcismal Oak Lumber starts from Oak Lumber, while Ethereal Oak Lumber, at the same
        ' level 35, starts from an Oak Log. Both carry the " (Key Item)" label but name different
        ' supports. They later feed different rows: Ethereal goes into the Warp Cudgel at 44 and
        ' Exorcismal into the Coated Shield at 50.
        WoodworkingRecipes(v, 1) = "Wood Purification (Key Item),Wind,Oak Lumber,Ice Anima,Earth Anima,Light Anima"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "35"
        v += 1

        WoodworkingRecipes(v, 0) = "High Mana Wand"
        WoodworkingRecipes(v, 1) = "Wind,Mana Chestnut Lumber,Chestnut Wand"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "35"
        v += 1

        WoodworkingRecipes(v, 0) = "Oak Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Oak Log"
        WoodworkingRecipes(v, 2) = "HQ1: Oak Lumber x2,HQ2: Oak Lumber x3,HQ3: Oak Lumber x4"
        WoodworkingRecipes(v, 3) = "35"
        v += 1

        WoodworkingRecipes(v, 0) = "Oak Lumber x3"
        ' This batch lists only the support and three logs. Every other Lumberjack batch includes
        ' Bundling Twine, and this one has none, so a reader that recognises a batch by its twine
        ' misses this row. The yield and the tiers still follow the 3, 6, 9, 12 pattern of the
        ' other batches.
        WoodworkingRecipes(v, 1) = "Lumberjack (Key Item),Wind,Oak Log x3"
        WoodworkingRecipes(v, 2) = "HQ1: Oak Lumber x6,HQ2: Oak Lumber x9,HQ3: Oak Lumber x12"
        WoodworkingRecipes(v, 3) = "35"
        v += 1

        WoodworkingRecipes(v, 0) = "Wicker Box"
        ' Three Rattan Lumber come from no row in this table. The Chest, the Tarutaru Folding
        ' Screen, the Mithran Fishing Rod, the Elshimo Palm and the Staurobow also take Rattan
        ' Lumber. Leathercraft 30 follows the woodworking level without " (Sub)".
        WoodworkingRecipes(v, 1) = "Earth,Willow Lumber,Rattan Lumber x3,Ram Leather"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "35, Leathercraft (30)"
        v += 1

        WoodworkingRecipes(v, 0) = "Tarutaru Desk"
        WoodworkingRecipes(v, 1) = "Earth,Lauan Lumber x5,Linen Cloth x2"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "36"
        v += 1

        WoodworkingRecipes(v, 0) = "Tactician Magician's Wand +1"
        ' This row, the Royal Knight Army Lance +1 and the Musketeer's Pole +1 each take their
        ' base item and one lumber. The lumber is Chestnut, Ash and Mahogany in turn, under Wind,
        ' Earth and Earth. Each HQ result is the same name with "+2".
        WoodworkingRecipes(v, 1) = "Wind,Tactician Magician's Wand,Chestnut Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Tactician Magician's Wand +2"
        WoodworkingRecipes(v, 3) = "37"
        v += 1

        WoodworkingRecipes(v, 0) = "Traversiere"
        WoodworkingRecipes(v, 1) = "Wind,Oak Lumber,Parchment"
        WoodworkingRecipes(v, 2) = "HQ1: Traversiere +1,HQ2: Traversiere +1,HQ3: Traversiere +2"
        WoodworkingRecipes(v, 3) = "37"
        v += 1

        WoodworkingRecipes(v, 0) = "Great Bow"
        WoodworkingRecipes(v, 1) = "Wind,Coeurl Whisker,Chestnut Lumber x2,Velvet Cloth,Scorpion Claw"
        WoodworkingRecipes(v, 2) = "HQ: Great Bow +1"
        WoodworkingRecipes(v, 3) = "38, Bonecraft (15)"
        v += 1

        WoodworkingRecipes(v, 0) = "Beetle Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Chocobo Fletchings,Beetle Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Beetle Arrow x66,HQ2: Beetle Arrow x99"
        WoodworkingRecipes(v, 3) = "39"
        v += 1

        WoodworkingRecipes(v, 0) = "Composite Bow"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber,Willow Lumber,Linen Cloth,Wool Thread"
        WoodworkingRecipes(v, 2) = "HQ: Composite Bow +1"
        WoodworkingRecipes(v, 3) = "39"
        v += 1

        WoodworkingRecipes(v, 0) = "Kawahori-Ogi x33"
        WoodworkingRecipes(v, 1) = "Earth,Animal Glue,Bamboo Stick,Bast Parchment"
        WoodworkingRecipes(v, 2) = "HQ1: Kawahori-Ogi x66,HQ2: Kawahori-Ogi x99"
        WoodworkingRecipes(v, 3) = "39"
        v += 1

        WoodworkingRecipes(v, 0) = "Darksteel Falx"
        WoodworkingRecipes(v, 1) = "Fire,Mythril Ingot,Darksteel Ingot x3,Ebony Lumber,Black Pearl,Buffalo Leather"
        WoodworkingRecipes(v, 2) = "HQ: Darksteel Falx +1"
        WoodworkingRecipes(v, 3) = "40 (Sub), Smithing (79), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Faussar"
        WoodworkingRecipes(v, 1) = "Fire,Steel Ingot x4,Mythril Ingot x2,Mahogany Lumber,Lizard Skin"
        ' "HQ1:" can stand alone, so a tier label does not promise an HQ2 or HQ3.
        WoodworkingRecipes(v, 2) = "HQ1: Faussar +1"
        WoodworkingRecipes(v, 3) = "40 (Sub), Smithing (50), Leathercraft (12)"
        v += 1

        WoodworkingRecipes(v, 0) = "Oak Table"
        WoodworkingRecipes(v, 1) = "Earth,Oak Lumber x4"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "40"
        v += 1

        WoodworkingRecipes(v, 0) = "Lance"
        ' The four lances share one shape: two Ash Lumber and two of one metal under Fire. The
        ' metal is Steel Ingot here, then Mythril Ingot at 60, Darksteel Ingot at 76 and Cermet
        ' Chunk at 86, each row with its own other-craft level. The Obelisk Lance at 83 consumes a
        ' finished Lance.
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber x2,Steel Ingot x2"
        WoodworkingRecipes(v, 2) = "HQ: Lance +1"
        WoodworkingRecipes(v, 3) = "41, Smithing (38)"
        v += 1

        WoodworkingRecipes(v, 0) = "Oak Cudgel"
        ' The Warp Cudgel at 44 consumes this cudgel together with Ethereal Oak Lumber from 35.
        ' Its column 2 is "None", while this row has an HQ result.
        WoodworkingRecipes(v, 1) = "Wind,Oak Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Oak Cudgel +1"
        WoodworkingRecipes(v, 3) = "41"
        v += 1

        WoodworkingRecipes(v, 0) = "Fang Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Yagudo Fletchings,Fang Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Fang Arrow x66,HQ2: Fang Arrow x99"
        WoodworkingRecipes(v, 3) = "42"
        v += 1

        WoodworkingRecipes(v, 0) = "Halberd"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Steel Ingot,Wool Thread"
        WoodworkingRecipes(v, 2) = "HQ: Halberd +1"
        WoodworkingRecipes(v, 3) = "42, Smithing (11)"
        v += 1

        WoodworkingRecipes(v, 0) = "Ebony Sabots"
        ' Ebony Lumber's own row is at level 61, eighteen above this row's 43. These sabots write
        ' "HQ1:" for their one HQ result, while the Chestnut Sabots at 32 write "HQ:". Both labels
        ' can stand for the same single-result case.
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber,Sheep Leather"
        WoodworkingRecipes(v, 2) = "HQ1: Ebony Sabots +1"
        WoodworkingRecipes(v, 3) = "43"
        v += 1

        WoodworkingRecipes(v, 0) = "Zamburak"
        WoodworkingRecipes(v, 1) = "Wind,Coeurl Whisker,Steel Ingot,Oak Lumber"
        WoodworkingRecipes(v, 2) = "HQ1: Zamburak +1"
        WoodworkingRecipes(v, 3) = "43, Smithing (19)"
        v += 1

        WoodworkingRecipes(v, 0) = "Flower Stand"
        WoodworkingRecipes(v, 1) = "Earth,Yew Lumber,Lauan Lumber"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "44"
        v += 1

        WoodworkingRecipes(v, 0) = "Oak Staff"
        WoodworkingRecipes(v, 1) = "Wind,Oak Lumber,Black Tiger Fang"
        WoodworkingRecipes(v, 2) = "HQ1: Oak Staff +1"
        WoodworkingRecipes(v, 3) = "44"
        v += 1

        WoodworkingRecipes(v, 0) = "Warp Cudgel"
        WoodworkingRecipes(v, 1) = "Wind,Ethereal Oak Lumber,Oak Cudgel"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "44"
        v += 1

        WoodworkingRecipes(v, 0) = "Air Rider x33"
        WoodworkingRecipes(v, 1) = "Earth,Lauan Lumber,Firesand x2,Bast Parchment,Goblin Doll,Twinkle Powder"
        WoodworkingRecipes(v, 2) = "HQ1: Air Rider x66,HQ2: Air Rider x99"
        WoodworkingRecipes(v, 3) = "45 (Sub), Alchemy (78)"
        v += 1

        ' A yield of twelve with no HQ result. This parchment is an ingredient in several later
        ' rows, such as Shihei and Airborne.
        WoodworkingRecipes(v, 0) = "Bast Parchment x12"
        WoodworkingRecipes(v, 1) = "Lightning,Elm Log,Moko Grass,Distilled Water"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "45, Alchemy (29)"
        v += 1

        WoodworkingRecipes(v, 0) = "Rosewood Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Rosewood Log"
        WoodworkingRecipes(v, 2) = "HQ1: Rosewood Lumber x2,HQ2: Rosewood Lumber x3,HQ3: Rosewood Lumber x4"
        WoodworkingRecipes(v, 3) = "45"
        v += 1

        WoodworkingRecipes(v, 0) = "Rosewood Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Rosewood Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Rosewood Lumber x6,HQ2: Rosewood Lumber x9,HQ3: Rosewood Lumber x12"
        WoodworkingRecipes(v, 3) = "45"
        v += 1

        WoodworkingRecipes(v, 0) = "Elm Pole"
        ' The breakdown entry for this pole, at the same level 46, returns Elm Lumber and gives
        ' two Elm Lumber at HQ. That matches the two consumed here.
        WoodworkingRecipes(v, 1) = "Wind,Elm Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ1: Elm Pole +1"
        WoodworkingRecipes(v, 3) = "46"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythril Bolt x33"
        ' This bolt takes Walnut Lumber rather than Ash, and its batch row below keeps Walnut. The
        ' Mythril Bolt x33 among the "?" rows uses Chestnut Lumber and a Mythril Ingot under Wind
        ' and asks for Smithing 46. That equals this row's woodworking level, but it belongs to a
        ' different craft.
        WoodworkingRecipes(v, 1) = "Earth,Walnut Lumber,Mythril Bolt Heads"
        WoodworkingRecipes(v, 2) = "HQ1: Mythril Bolt x66,HQ2: Mythril Bolt x99"
        WoodworkingRecipes(v, 3) = "46"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythril Bolt x99"
        WoodworkingRecipes(v, 1) = "Boltmaker,Earth,Walnut Lumber x3,Mythril Bolt Heads x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "46"
        v += 1

        WoodworkingRecipes(v, 0) = "Royal Knight Army Lance +1"
        ' Upgrade row: the base lance plus one Ash Lumber gives the +1, and HQ gives the +2.
        WoodworkingRecipes(v, 1) = "Earth,Royal Knight Army Lance,Ash Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Royal Knight Army Lance +2"
        WoodworkingRecipes(v, 3) = "46"
        v += 1

        ' The first Fire Arrow x33 row, at level 47. A later row with the same name uses an ingot
        ' and Slime Oil and has no known woodworking level.
        WoodworkingRecipes(v, 0) = "Fire Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Fire Arrowheads,Bird Fletchings"
        WoodworkingRecipes(v, 2) = "HQ1: Fire Arrow x66,HQ2: Fire Arrow x99"
        WoodworkingRecipes(v, 3) = "47"
        v += 1

        WoodworkingRecipes(v, 0) = "Rose Wand"
        WoodworkingRecipes(v, 1) = "Wind,Rosewood Lumber,Black Chocobo Feather"
        WoodworkingRecipes(v, 2) = "HQ1: Rose Wand +1"
        WoodworkingRecipes(v, 3) = "47"
        v += 1

        WoodworkingRecipes(v, 0) = "San d'Orian Halberd"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Royal Squire's Halberd"
        WoodworkingRecipes(v, 2) = "HQ: Kingdom Halberd"
        WoodworkingRecipes(v, 3) = "47"
        v += 1

        WoodworkingRecipes(v, 0) = "Battle Bow"
        WoodworkingRecipes(v, 1) = "Wind,Coeurl Whisker,Chestnut Lumber x2,Silk Cloth,Scorpion Claw"
        WoodworkingRecipes(v, 2) = "HQ: Battle Bow +1"
        WoodworkingRecipes(v, 3) = "48, Bonecraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Oak Shield"
        WoodworkingRecipes(v, 1) = "Earth,Iron Sheet,Oak Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Oak Shield +1"
        WoodworkingRecipes(v, 3) = "48, Smithing (11)"
        v += 1

        WoodworkingRecipes(v, 0) = "Horn Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Horn Arrowheads,Bird Fletchings"
        WoodworkingRecipes(v, 2) = "HQ1: Horn Arrow x66,HQ2: Horn Arrow x99"
        WoodworkingRecipes(v, 3) = "49"
        v += 1

        WoodworkingRecipes(v, 0) = "Oak Bed"
        ' The Oak Bed and the Mahogany Bed at 60 each take four lumber, one thread and three
        ' cloth, eight items in three tokens. Both ask for Clothcraft 53, and only this one
        ' carries " (Sub)".
        WoodworkingRecipes(v, 1) = "Earth,Oak Lumber x4,Linen Thread,Linen Cloth x3"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "49 (Sub), Clothcraft (53)"
        v += 1

        WoodworkingRecipes(v, 0) = "Coated Shield"
        ' Consumes a crafted Oak Shield and Exorcismal Oak Lumber, both rows of this table, and
        ' gives no HQ result.
        WoodworkingRecipes(v, 1) = "Earth,Exorcismal Oak Lumber,Oak Shield"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "50"
        v += 1

        WoodworkingRecipes(v, 0) = "Hoplon"
        ' The Hoplon takes two different lumbers, Chestnut and Walnut, plus a Bronze Sheet and a
        ' Ram Leather. Leathercraft 68 is the known other-craft level; Smithing is "?".
        WoodworkingRecipes(v, 1) = "Earth,Bronze Sheet,Chestnut Lumber,Walnut Lumber,Ram Leather"
        WoodworkingRecipes(v, 2) = "HQ: Hoplon +1"
        WoodworkingRecipes(v, 3) = "50 (Sub), Leathercraft (68), Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Quarterstaff"
        WoodworkingRecipes(v, 1) = "Wind,Iron Ingot,Walnut Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Footman's Staff"
        WoodworkingRecipes(v, 3) = "50, Smithing (11)"
        v += 1

        WoodworkingRecipes(v, 0) = "Sleep Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Bird Fletchings,Sleep Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Sleep Arrow x66,HQ2: Sleep Arrow x99"
        WoodworkingRecipes(v, 3) = "50"
        v += 1

        WoodworkingRecipes(v, 0) = "Desk"
        WoodworkingRecipes(v, 1) = "Earth,Lauan Lumber,Elm Lumber,Linen Cloth"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "51, Clothcraft (26)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mahogany Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Mahogany Log"
        WoodworkingRecipes(v, 2) = "HQ1: Mahogany Lumber x2,HQ2: Mahogany Lumber x3,HQ3: Mahogany Lumber x4"
        WoodworkingRecipes(v, 3) = "51"
        v += 1

        WoodworkingRecipes(v, 0) = "Mahogany Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Mahogany Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Mahogany Lumber x6,HQ2: Mahogany Lumber x9,HQ3: Mahogany Lumber x12"
        WoodworkingRecipes(v, 3) = "51"
        v += 1

        ' The repair row and the craft row for the Fastwater Fishing Rod need different levels, 52
        ' and 56.
        WoodworkingRecipes(v, 0) = "Fastwater Fishing Rod"
        WoodworkingRecipes(v, 1) = "Light,Broken Fastwater Rod"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "52"
        v += 1

        WoodworkingRecipes(v, 0) = "Kamayari"
        WoodworkingRecipes(v, 1) = "Earth,Iron Ingot,Oak Lumber,Tama-Hagane,Silk Thread"
        WoodworkingRecipes(v, 2) = "HQ: Kamayari +1"
        WoodworkingRecipes(v, 3) = "52, Smithing (41)"
        v += 1

        WoodworkingRecipes(v, 0) = "Kazaridachi"
        ' A " (Sub)" row can need a far higher level in the other craft: woodworking 53 with
        ' Goldsmithing 87.
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot x3,Gold Ingot,Tama-Hagane,Gold Thread,Ancient Lumber,Wyvern Skin"
        WoodworkingRecipes(v, 2) = "HQ: Kazaridachi +1"
        WoodworkingRecipes(v, 3) = "53 (Sub), Goldsmithing (87), Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Meifu Goma x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Koma,Firesand,Cotton Thread"
        WoodworkingRecipes(v, 2) = "HQ1: Meifu Goma x66,HQ2: Meifu Goma x99"
        WoodworkingRecipes(v, 3) = "53, Clothcraft (11), Alchemy (46)"
        v += 1

        WoodworkingRecipes(v, 0) = "Paralysis Arrow x33"
        ' Dogwood Lumber's own rows have level "?", so this level 53 row depends on a producer
        ' with no level to compare. The Earth, Water and Wind Arrows and the Marid Arrow also take
        ' Dogwood Lumber. Apkallu Fletchings appear here and in the Marid Arrow.
        WoodworkingRecipes(v, 1) = "Earth,Dogwood Lumber,Apkallu Fletchings,Paralysis Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Paralysis Arrow x66,HQ2: Paralysis Arrow x99"
        WoodworkingRecipes(v, 3) = "53"
        v += 1

        WoodworkingRecipes(v, 0) = "Rose Harp"
        WoodworkingRecipes(v, 1) = "Earth,Coeurl Whisker,Rosewood Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Rose Harp +1"
        WoodworkingRecipes(v, 3) = "53"
        v += 1

        WoodworkingRecipes(v, 0) = "Great Club"
        ' The breakdown entry "Bronze Ingot (Desynthesis)" takes this club apart at the same level
        ' 54 and returns its Bronze Ingot, with no HQ. Its column 3 writes "Smithing 14" where
        ' this row writes "Smithing (14)": the same craft and number in two forms.
        WoodworkingRecipes(v, 1) = "Wind,Bronze Ingot,Mahogany Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Great Club +1"
        WoodworkingRecipes(v, 3) = "54, Smithing (14)"
        v += 1

        WoodworkingRecipes(v, 0) = "Oak Pole"
        WoodworkingRecipes(v, 1) = "Wind,Oak Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Oak Pole +1"
        WoodworkingRecipes(v, 3) = "55"
        v += 1

        WoodworkingRecipes(v, 0) = "Fastwater Fishing Rod"
        WoodworkingRecipes(v, 1) = "Wind,Elm Lumber,Wool Thread"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "56"
        v += 1

        WoodworkingRecipes(v, 0) = "Earth Arrow x33"
        ' The element is Earth for the Earth, Water and Wind Arrows alike, so an arrow's name does
        ' not give its element token. The three share Dogwood Lumber and Puk Fletchings and differ
        ' only in the arrowheads.
        WoodworkingRecipes(v, 1) = "Earth,Dogwood Lumber,Puk Fletchings,Earth Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Earth Arrow x66,HQ2: Earth Arrow x99"
        WoodworkingRecipes(v, 3) = "57"
        v += 1

        WoodworkingRecipes(v, 0) = "Garden Bangles"
        ' No lumber or log appears here, though the row needs woodworking 57. Mercury, Fiend Blood
        ' and Dryad Root come back in the Rosenbogen at 88, which also uses Dark. There a Rapid
        ' Bow from level 69 takes the place of the other parts.
        WoodworkingRecipes(v, 1) = "Dark,Four-Leaf Korringan Bud,Mercury,Great Boyahda Moss,Fiend Blood,Dryad Root"
        WoodworkingRecipes(v, 2) = "HQ: Feronia's Bangles"
        WoodworkingRecipes(v, 3) = "57 (Sub), Alchemy (87)"
        v += 1

        WoodworkingRecipes(v, 0) = "Ice Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Insect Fletchings,Ice Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Ice Arrow x66,HQ2: Ice Arrow x99"
        WoodworkingRecipes(v, 3) = "57"
        v += 1

        WoodworkingRecipes(v, 0) = "Kaman"
        ' The Lightning Bow at 64 consumes one Kaman with Ose Whiskers under Earth. The Kaman
        ' itself takes two wood items, Elm Lumber and a Bamboo Stick.
        WoodworkingRecipes(v, 1) = "Wind,Elm Lumber,Bamboo Stick,Silk Thread,Wool Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Kaman +1"
        WoodworkingRecipes(v, 3) = "57"
        v += 1

        WoodworkingRecipes(v, 0) = "Lightning Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Insect Fletchings,Lightning Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Lightning Arrow x66,HQ2: Lightning Arrow x99"
        WoodworkingRecipes(v, 3) = "57"
        v += 1

        WoodworkingRecipes(v, 0) = "Water Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Dogwood Lumber,Puk Fletchings,Water Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Water Arrow x66,HQ2: Water Arrow x99"
        WoodworkingRecipes(v, 3) = "57"
        v += 1

        WoodworkingRecipes(v, 0) = "Wind Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Dogwood Lumber,Puk Fletchings,Wind Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Wind Arrow x66,HQ2: Wind Arrow x99"
        WoodworkingRecipes(v, 3) = "57"
        v += 1

        WoodworkingRecipes(v, 0) = "Amood"
        WoodworkingRecipes(v, 1) = "Fire,Mythril Ingot x2,Darksteel Ingot,Ebony Lumber,Gold Ingot,Turquoise,Scintillant Ingot x2"
        WoodworkingRecipes(v, 2) = "HQ: Amood +1"
        ' Other-craft levels can exceed 100 as well (Goldsmithing 101 here). This row also has no
        ' space after the comma before Smithing.
        WoodworkingRecipes(v, 3) = "58 (Sub), Goldsmithing (101),Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "War Bow"
        WoodworkingRecipes(v, 1) = "Wind,Oak Lumber x2,Silk Cloth,Carbon Fiber,Glass Fiber"
        WoodworkingRecipes(v, 2) = "HQ: War Bow +1"
        WoodworkingRecipes(v, 3) = "58, Alchemy (25)"
        v += 1

        WoodworkingRecipes(v, 0) = "Arbalest"
        WoodworkingRecipes(v, 1) = "Wind,Carbon Fiber,Mahogany Lumber,Mythril Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Arbalest +1"
        WoodworkingRecipes(v, 3) = "59, Smithing (28)"
        v += 1

        WoodworkingRecipes(v, 0) = "Millionaire Desk"
        WoodworkingRecipes(v, 1) = "Earth,Darksteel Sheet,Gold Sheet x2,Platinum Sheet,Ancient Lumber,Granite x3"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "59 (Sub), Goldsmithing (96), Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Scorpion Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Insect Fletchings,Scorpion Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Scorpion Arrow x66,HQ2: Scorpion Arrow x99"
        WoodworkingRecipes(v, 3) = "59"
        v += 1

        WoodworkingRecipes(v, 0) = "Urushi x2"
        ' Four Lacquer Tree Sap are taken here, and the sap row at level 96 yields four from one
        ' Lacquer Tree Log. One base synthesis there therefore feeds one synthesis here, from a
        ' producer 37 levels above. The Viridian Urushi among the "?" rows takes the same four sap
        ' with Molybdenum Ore in place of the Iron Ore.
        WoodworkingRecipes(v, 1) = "Fire,Lacquer Tree Sap x4,Iron Ore,Honey"
        ' Base 2, with tiers of 4, 6 and 8, which is the base times 2, 3 and 4.
        WoodworkingRecipes(v, 2) = "HQ1: Urushi x4,HQ2: Urushi x6,HQ3: Urushi x8"
        WoodworkingRecipes(v, 3) = "59 (Sub), Alchemy (91), Smithing (21)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mahogany Bed"
        WoodworkingRecipes(v, 1) = "Earth,Mahogany Lumber x4,Wool Thread,Wool Cloth x3"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "60, Clothcraft (53)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythril Lance"
        WoodworkingRecipes(v, 1) = "Fire,Mythril Ingot x2,Ash Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Mythril Lance +1"
        WoodworkingRecipes(v, 3) = "60, Smithing (42)"
        v += 1

        WoodworkingRecipes(v, 0) = "Chest"
        WoodworkingRecipes(v, 1) = "Earth,Rattan Lumber x3,Lauan Lumber x2"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "61"
        v += 1

        WoodworkingRecipes(v, 0) = "Ebony Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Ebony Log"
        WoodworkingRecipes(v, 2) = "HQ1: Ebony Lumber x2,HQ2: Ebony Lumber x3,HQ3: Ebony Lumber x4"
        WoodworkingRecipes(v, 3) = "61"
        v += 1

        WoodworkingRecipes(v, 0) = "Ebony Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Ebony Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Ebony Lumber x6,HQ2: Ebony Lumber x9,HQ3: Ebony Lumber x12"
        WoodworkingRecipes(v, 3) = "61"
        v += 1

        WoodworkingRecipes(v, 0) = "Darksteel Bolt x33"
        ' Here the bolt heads come before the lumber, and the lumber is Yew, not Ash or Walnut.
        ' The Boltmaker batch below keeps that order. A reader that takes the first ingredient as
        ' the wood gets the heads instead.
        WoodworkingRecipes(v, 1) = "Earth,Darksteel Bolt Heads,Yew Lumber"
        WoodworkingRecipes(v, 2) = "HQ1: Darksteel Bolt x66,HQ2: Darksteel Bolt x99"
        WoodworkingRecipes(v, 3) = "62"
        v += 1

        WoodworkingRecipes(v, 0) = "Darksteel Bolt x99"
        WoodworkingRecipes(v, 1) = "Boltmaker,Earth,Darksteel Bolt Heads x3,Yew Lumber x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "62"
        v += 1

        WoodworkingRecipes(v, 0) = "Coffer"
        WoodworkingRecipes(v, 1) = "Earth,Brass Sheet,Yew Lumber x5,Rosewood Lumber"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "63, Goldsmithing (11)"
        v += 1

        WoodworkingRecipes(v, 0) = "Hydro Pump x66"
        WoodworkingRecipes(v, 1) = "Earth,Bamboo Stick,Chestnut Lumber,Coeurl Whisker,Carbon Fiber,Animal Glue,Water Cluster"
        ' A base stack can be 66, and here the single HQ result gives 99.
        WoodworkingRecipes(v, 2) = "HQ: Hydro Pump x99"
        WoodworkingRecipes(v, 3) = "63, Alchemy (54)"
        v += 1

        WoodworkingRecipes(v, 0) = "Tarutaru Fishing Rod"
        ' The Tarutaru rod's breakdown entry, "Silk Thread (Desynthesis)", has this repair row's
        ' level 63, two below the level 65 craft row. It returns Walnut Lumber at HQ. A match on
        ' the column 0 text "Tarutaru Fishing Rod" finds this repair row before the craft row.
        WoodworkingRecipes(v, 1) = "Light,Broken Tarutaru Rod"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "63"
        v += 1

        WoodworkingRecipes(v, 0) = "Angel's Flute"
        WoodworkingRecipes(v, 1) = "Wind,Rosewood Lumber,Parchment"
        WoodworkingRecipes(v, 2) = "HQ1: Angel's Flute +1"
        WoodworkingRecipes(v, 3) = "64"
        v += 1

        WoodworkingRecipes(v, 0) = "Lightning Bow"
        ' The Lightning Bow uses Earth, not Lightning, so the first word of a name is not its
        ' element. The bow it consumes, a Kaman, is made at level 57.
        WoodworkingRecipes(v, 1) = "Earth,Ose Whiskers,Kaman"
        WoodworkingRecipes(v, 2) = "HQ: Lightning Bow +1"
        WoodworkingRecipes(v, 3) = "64"
        v += 1

        WoodworkingRecipes(v, 0) = "Mahogany Staff"
        WoodworkingRecipes(v, 1) = "Wind,Demon Horn,Turquoise,Mahogany Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Heavy Staff"
        WoodworkingRecipes(v, 3) = "64"
        v += 1

        WoodworkingRecipes(v, 0) = "Gold Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Yagudo Fletchings,Gold Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Gold Arrow x66,HQ2: Gold Arrow x99"
        WoodworkingRecipes(v, 3) = "65"
        v += 1

        WoodworkingRecipes(v, 0) = "Secretaire"
        WoodworkingRecipes(v, 1) = "Earth,Mahogany Lumber x4"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "65"
        v += 1

        WoodworkingRecipes(v, 0) = "Tarutaru Fishing Rod"
        WoodworkingRecipes(v, 1) = "Wind,Walnut Lumber,Silk Thread"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "65"
        v += 1

        WoodworkingRecipes(v, 0) = "Ebony Wand"
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber,Giant Bird Feather"
        WoodworkingRecipes(v, 2) = "HQ1: Ebony Wand +1"
        WoodworkingRecipes(v, 3) = "66"
        v += 1

        WoodworkingRecipes(v, 0) = "Revenging Staff"
        WoodworkingRecipes(v, 1) = "Wind,Arioch Fang,Oak Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Revenging Staff +1"
        WoodworkingRecipes(v, 3) = "66"
        v += 1

        WoodworkingRecipes(v, 0) = "Beverage Barrel"
        ' The Water Barrel consumed here is made at level 71, four above this row's 67. Two Oak
        ' Lumber, three Grape Juice and Cooking 32 complete the row.
        WoodworkingRecipes(v, 1) = "Earth,Water Barrel,Oak Lumber x2,Grape Juice x3"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "67, Cooking (32)"
        v += 1

        WoodworkingRecipes(v, 0) = "Partisan"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber,Darksteel Ingot,Silver Thread"
        WoodworkingRecipes(v, 2) = "HQ1: Partisan +1"
        WoodworkingRecipes(v, 3) = "67, Smithing (37)"
        v += 1

        WoodworkingRecipes(v, 0) = "Bodkin Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Black Chocobo Fletchings,Armored Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Bodkin Arrow x66,HQ2: Bodkin Arrow x99"
        WoodworkingRecipes(v, 3) = "68"
        v += 1

        WoodworkingRecipes(v, 0) = "Mahogany Pole"
        WoodworkingRecipes(v, 1) = "Wind,Mahogany Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Mahogany Pole +1"
        WoodworkingRecipes(v, 3) = "68"
        v += 1

        WoodworkingRecipes(v, 0) = "Angon x33"
        ' The Angon yields 33 with tiers of 66 and 99, though its name contains neither "Arrow"
        ' nor "Bolt". The stack pattern therefore cannot be detected from the result name. Two
        ' Iron Ingot, three Yew Lumber and one Wool Thread make six items.
        WoodworkingRecipes(v, 1) = "Wind,Iron Ingot x2,Yew Lumber x3,Wool Thread"
        WoodworkingRecipes(v, 2) = "HQ1: Angon x66,HQ2: Angon x99"
        WoodworkingRecipes(v, 3) = "69, Smithing (12)"
        v += 1

        WoodworkingRecipes(v, 0) = "Demon Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Arrowwood Lumber,Black Chocobo Fletchings,Demon Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Demon Arrow x66,HQ2: Demon Arrow x99"
        WoodworkingRecipes(v, 3) = "69"
        v += 1

        WoodworkingRecipes(v, 0) = "Rapid Bow"
        WoodworkingRecipes(v, 1) = "Wind,Walnut Lumber,Ebony Lumber,Silver Thread,Silk Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Rapid Bow +1"
        WoodworkingRecipes(v, 3) = "69"
        v += 1

        WoodworkingRecipes(v, 0) = "Heavy Crossbow"
        ' The Velocity Bow at 78 consumes this crossbow with a Flauros Whisker. Both other crafts
        ' here are "?", so after the woodworking 70 this row records craft names with no numbers
        ' at all.
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber,Carbon Fiber,Darksteel Ingot,Mahogany Lumber,Giant Femur"
        WoodworkingRecipes(v, 2) = "HQ: Heavy Crossbow +1"
        WoodworkingRecipes(v, 3) = "70, Bonecraft (?), Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Hickory Shield"
        WoodworkingRecipes(v, 1) = "Earth,Iron Sheet,Hickory Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Picaroon's Shield"
        WoodworkingRecipes(v, 3) = "70, Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Ebony Harp"
        WoodworkingRecipes(v, 1) = "Earth,Ebony Lumber x2,Coeurl Whisker"
        WoodworkingRecipes(v, 2) = "HQ: Ebony Harp +1"
        WoodworkingRecipes(v, 3) = "71"
        v += 1

        WoodworkingRecipes(v, 0) = "Water Barrel"
        WoodworkingRecipes(v, 1) = "Earth,Iron Sheet,Oak Lumber x3"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "71"
        v += 1

        WoodworkingRecipes(v, 0) = "Ancient Lumber"
        ' The log here is named Petrified Log, not Ancient Log, so a rule that maps "X Log" to "X
        ' Lumber" fails for this pair. Sanctified Lumber at 73 also starts from a Petrified Log,
        ' and the Freshwater Aquarium consumes one directly.
        WoodworkingRecipes(v, 1) = "Wind,Petrified Log"
        WoodworkingRecipes(v, 2) = "HQ1: Ancient Lumber x2,HQ2: Ancient Lumber x3,HQ3: Ancient Lumber x4"
        WoodworkingRecipes(v, 3) = "72"
        v += 1

        WoodworkingRecipes(v, 0) = "Ancient Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Petrified Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Ancient Lumber x6,HQ2: Ancient Lumber x9,HQ3: Ancient Lumber x12"
        WoodworkingRecipes(v, 3) = "72"
        v += 1

        WoodworkingRecipes(v, 0) = "Hume Fishing Rod"
        WoodworkingRecipes(v, 1) = "Light,Broken Hume Rod"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "72"
        v += 1

        WoodworkingRecipes(v, 0) = "Tarutaru Folding Screen"
        WoodworkingRecipes(v, 1) = "Earth,Rattan Lumber x3,Parchment x3"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "72"
        v += 1

        WoodworkingRecipes(v, 0) = "Chiffonier"
        WoodworkingRecipes(v, 1) = "Earth,Iron Sheet x2,Rosewood Lumber x3"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "73, Smithing (26)"
        v += 1

        WoodworkingRecipes(v, 0) = "Clothespole"
        WoodworkingRecipes(v, 1) = "Light,Broken Clothespole"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "73"
        v += 1

        WoodworkingRecipes(v, 0) = "Musketeer's Pole +1"
        WoodworkingRecipes(v, 1) = "Earth,Musketeer's Pole,Mahogany Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Musketeer's Pole +2"
        WoodworkingRecipes(v, 3) = "73"
        v += 1

        WoodworkingRecipes(v, 0) = "Platinum Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Yagudo Fletchings,Platinum Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Platinum Arrow x66,HQ2: Platinum Arrow x99"
        WoodworkingRecipes(v, 3) = "73"
        v += 1

        WoodworkingRecipes(v, 0) = "Sanctified Lumber"
        ' Sanctified Lumber is the only Wood Purification result with HQ tiers. Bewitched Ash,
        ' Mana Willow, Mana Chestnut and Exorcismal Oak Lumber all have "None". Its tiers of 2, 3
        ' and 4 match the single-log lumber rows, even though it also takes three anima.
        WoodworkingRecipes(v, 1) = "Wood Purification,Wind,Petrified Log,Ice Anima,Water Anima,Light Anima"
        WoodworkingRecipes(v, 2) = "HQ1: Sanctified Lumber x2,HQ2: Sanctified Lumber x3,HQ3: Sanctified Lumber x4"
        WoodworkingRecipes(v, 3) = "73"
        v += 1

        WoodworkingRecipes(v, 0) = "Couse"
        WoodworkingRecipes(v, 1) = "Fire,Brass Ingot,Darksteel Ingot x2,Ash Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Couse +1"
        WoodworkingRecipes(v, 3) = "74, Smithing (42), Goldsmithing (5)"
        v += 1

        WoodworkingRecipes(v, 0) = "Hume Fishing Rod"
        WoodworkingRecipes(v, 1) = "Wind,Rosewood Lumber,Silver Thread"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "74"
        v += 1

        WoodworkingRecipes(v, 0) = "Round Shield"
        ' The other metal-sheet shields each take two of one lumber, while the Round Shield takes
        ' one Oak and one Mahogany Lumber with its Iron Sheet. A reader that expects one lumber
        ' name with x2 finds two names with no count.
        WoodworkingRecipes(v, 1) = "Earth,Iron Sheet,Oak Lumber,Mahogany Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Round Shield +1"
        WoodworkingRecipes(v, 3) = "74, Smithing (19)"
        v += 1

        WoodworkingRecipes(v, 0) = "Bastokan Staff"
        ' As in the Windurstian Club, the base item comes first and the lumber second. The HQ
        ' result is Republic Staff.
        WoodworkingRecipes(v, 1) = "Earth,Legionnaire's Staff,Ebony Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Republic Staff"
        WoodworkingRecipes(v, 3) = "75"
        v += 1

        WoodworkingRecipes(v, 0) = "Bureau"
        WoodworkingRecipes(v, 1) = "Earth,Darksteel Sheet,Rosewood Lumber x2,Mahogany Lumber x2"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "75, Smithing (41)"
        v += 1

        ' Eight elemental staves follow, all at level 75. Each is one Ebony Lumber plus the
        ' matching bead under Wind, and each HQ result is a differently named staff.
        WoodworkingRecipes(v, 0) = "Dark Staff"
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber,Dark Bead"
        WoodworkingRecipes(v, 2) = "HQ: Pluto's Staff"
        WoodworkingRecipes(v, 3) = "75"
        v += 1

        WoodworkingRecipes(v, 0) = "Earth Staff"
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber,Earth Bead"
        WoodworkingRecipes(v, 2) = "HQ: Terra's Staff"
        WoodworkingRecipes(v, 3) = "75"
        v += 1

        WoodworkingRecipes(v, 0) = "Fire Staff"
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber,Fire Bead"
        WoodworkingRecipes(v, 2) = "HQ: Vulcan's Staff"
        WoodworkingRecipes(v, 3) = "75"
        v += 1

        WoodworkingRecipes(v, 0) = "Ice Staff"
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber,Ice Bead"
        ' Among the eight elemental staves, only the Ice Staff writes "HQ1:"; the other seven
        ' write "HQ:" for their single HQ result. A reader that keys on the exact label text sees
        ' a tier here and a plain HQ in its siblings.
        WoodworkingRecipes(v, 2) = "HQ1: Aquilo's Staff"
        WoodworkingRecipes(v, 3) = "75"
        v += 1

        WoodworkingRecipes(v, 0) = "Light Staff"
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber,Light Bead"
        WoodworkingRecipes(v, 2) = "HQ: Apollo's Staff"
        WoodworkingRecipes(v, 3) = "75"
        v += 1

        WoodworkingRecipes(v, 0) = "Thunder Staff"
        ' The Thunder Staff takes a Lightning Bead, so a staff's name does not always match its
        ' bead. Each of the other seven shares its first word with its bead: Dark, Earth, Fire,
        ' Ice, Light, Water and Wind.
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber,Lightning Bead"
        WoodworkingRecipes(v, 2) = "HQ: Jupiter's Staff"
        WoodworkingRecipes(v, 3) = "75"
        v += 1

        WoodworkingRecipes(v, 0) = "Water Staff"
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber,Water Bead"
        WoodworkingRecipes(v, 2) = "HQ: Neptune's Staff"
        WoodworkingRecipes(v, 3) = "75"
        v += 1

        WoodworkingRecipes(v, 0) = "Wind Staff"
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber,Wind Bead"
        WoodworkingRecipes(v, 2) = "HQ: Auster's Staff"
        WoodworkingRecipes(v, 3) = "75"
        v += 1

        WoodworkingRecipes(v, 0) = "Darksteel Lance"
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber x2,Darksteel Ingot x2"
        WoodworkingRecipes(v, 2) = "HQ: Darksteel Lance +1"
        WoodworkingRecipes(v, 3) = "76, Smithing (51)"
        v += 1

        WoodworkingRecipes(v, 0) = "Kilo Pump x66"
        ' The Hydro, Kilo and Mega Pump rows differ only in Coeurl Whisker count (one, two, three)
        ' and in level (63, 76, 84).
        WoodworkingRecipes(v, 1) = "Earth,Bamboo Stick,Chestnut Lumber,Coeurl Whisker x2,Carbon Fiber,Animal Glue,Water Cluster"
        WoodworkingRecipes(v, 2) = "HQ: Kilo Pump x99"
        WoodworkingRecipes(v, 3) = "76, Alchemy (54)"
        v += 1

        WoodworkingRecipes(v, 0) = "Clothespole"
        WoodworkingRecipes(v, 1) = "Wind,Mahogany Lumber,Silk Thread"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "77"
        v += 1

        WoodworkingRecipes(v, 0) = "Commode"
        WoodworkingRecipes(v, 1) = "Earth,Rosewood Lumber x5"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "77"
        v += 1

        WoodworkingRecipes(v, 0) = "Dispel Couse"
        ' Ingredients can be results of other rows. Bewitched Ash Lumber and Couse are both made
        ' earlier in this table, as are the Lance and the Heavy Crossbow used in other upgrade
        ' rows. Renaming a column 0 value would break any name match from such an ingredient.
        WoodworkingRecipes(v, 1) = "Wind,Bewitched Ash Lumber,Couse"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "77"
        v += 1

        WoodworkingRecipes(v, 0) = "Noble's Bed"
        WoodworkingRecipes(v, 1) = "Earth,Gold Ingot,Velvet Cloth,Mahogany Lumber,Rosewood Lumber x3,Gold Thread,Silk Cloth"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "78, Goldsmithing (50), Clothcraft (56)"
        v += 1

        WoodworkingRecipes(v, 0) = "Velocity Bow"
        WoodworkingRecipes(v, 1) = "Earth,Flauros Whisker,Heavy Crossbow"
        WoodworkingRecipes(v, 2) = "HQ: Velocity Bow +1"
        WoodworkingRecipes(v, 3) = "78"
        v += 1

        WoodworkingRecipes(v, 0) = "Ebony Pole"
        ' The plain pole rows each take two of one lumber under Wind: Ash, Holly, Elm, Oak,
        ' Mahogany and Ebony, and Ancient Lumber for the Mythic Pole. The Eight-Sided Pole
        ' differs, taking two Walnut Lumber plus a Mythril Ingot.
        WoodworkingRecipes(v, 1) = "Wind,Ebony Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Ebony Pole +1"
        WoodworkingRecipes(v, 3) = "79"
        v += 1

        WoodworkingRecipes(v, 0) = "Scimitar Cactus"
        ' Water is the element here, as in the Elshimo Palm and the two sap rows. This row takes a
        ' Humus from level 9, and Red Gravel appears in both plant rows.
        WoodworkingRecipes(v, 1) = "Water,Iron Sheet,Red Gravel,Cactus Arm,Humus"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "79, Smithing (20)"
        v += 1

        WoodworkingRecipes(v, 0) = "Freshwater Aquarium"
        WoodworkingRecipes(v, 1) = "Light,Petrified Log,Oak Lumber,Sieglinde Putty,Glass Sheet,Freshwater Set,Pipira x3"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "80, Alchemy (36)"
        v += 1

        WoodworkingRecipes(v, 0) = "Lu Shang's Fishing Rod"
        ' This rod has a repair row only; no row crafts a Lu Shang's Fishing Rod from lumber. A
        ' search by this name returns this single row.
        WoodworkingRecipes(v, 1) = "Light,Broken Lu Shang's Rod"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "80"
        v += 1

        WoodworkingRecipes(v, 0) = "Tower Shield"
        WoodworkingRecipes(v, 1) = "Earth,Ebony Lumber,Brass Ingot,Brass Sheet,Oak Lumber x2,Mahogany Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Tower Shield +1"
        WoodworkingRecipes(v, 3) = "80, Goldsmithing (11)"
        v += 1

        WoodworkingRecipes(v, 0) = "Battle Fork"
        WoodworkingRecipes(v, 1) = "Earth,Ash Lumber,Trident"
        WoodworkingRecipes(v, 2) = "HQ: Battle Fork +1"
        WoodworkingRecipes(v, 3) = "81"
        v += 1

        WoodworkingRecipes(v, 0) = "Cabinet"
        WoodworkingRecipes(v, 1) = "Earth,Holly Lumber,Oak Lumber x4"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "81"
        v += 1

        WoodworkingRecipes(v, 0) = "Marid Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Dogwood Lumber,Apkallu Fletchings,Marid Tusk Arrowheads"
        WoodworkingRecipes(v, 2) = "HQ1: Marid Arrow x66,HQ2: Marid Arrow x99"
        WoodworkingRecipes(v, 3) = "81"
        v += 1

        WoodworkingRecipes(v, 0) = "Leo Crossbow"
        WoodworkingRecipes(v, 1) = "Earth,Mahogany Lumber,Lion Crossbow"
        WoodworkingRecipes(v, 2) = "HQ: Leo Crossbow +1"
        WoodworkingRecipes(v, 3) = "82"
        v += 1

        WoodworkingRecipes(v, 0) = "Nymph Shield"
        WoodworkingRecipes(v, 1) = "Earth,Faerie Shield,Oak Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Nymph Shield +1"
        WoodworkingRecipes(v, 3) = "82"
        v += 1

        WoodworkingRecipes(v, 0) = "Elshimo Palm"
        WoodworkingRecipes(v, 1) = "Water,Willow Log,Rattan Lumber,Red Gravel,Elshimo Coconut,Humus"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "83"
        v += 1

        WoodworkingRecipes(v, 0) = "Mithran Fishing Rod"
        WoodworkingRecipes(v, 1) = "Light,Broken Mithran Rod"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "83"
        v += 1

        WoodworkingRecipes(v, 0) = "Obelisk Lance"
        WoodworkingRecipes(v, 1) = "Earth,Willow Lumber,Lance,Obelisk"
        WoodworkingRecipes(v, 2) = "HQ: Obelisk Lance +1"
        WoodworkingRecipes(v, 3) = "83"
        v += 1

        WoodworkingRecipes(v, 0) = "Mega Pump x66"
        WoodworkingRecipes(v, 1) = "Earth,Bamboo Stick,Chestnut Lumber,Coeurl Whisker x3,Carbon Fiber,Animal Glue,Water Cluster"
        WoodworkingRecipes(v, 2) = "HQ: Mega Pump x99"
        WoodworkingRecipes(v, 3) = "84, Alchemy (54)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythic Wand"
        WoodworkingRecipes(v, 1) = "Wind,Phoenix Feather,Ancient Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Mythic Wand +1"
        WoodworkingRecipes(v, 3) = "84"
        v += 1

        WoodworkingRecipes(v, 0) = "Battle Staff"
        WoodworkingRecipes(v, 1) = "Wind,Walnut Lumber x2,Steel Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Battle Staff +1"
        WoodworkingRecipes(v, 3) = "85, Smithing (21)"
        v += 1

        WoodworkingRecipes(v, 0) = "Dresser"
        WoodworkingRecipes(v, 1) = "Earth,Gold Ingot,Velvet Cloth,Mythril Sheet,Rosewood Lumber x4,Gold Thread"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "85, Goldsmithing (49), Clothcraft (31)"
        v += 1

        WoodworkingRecipes(v, 0) = "Numinous Shield"
        WoodworkingRecipes(v, 1) = "Earth,Ancient Lumber x2,Round Shield"
        WoodworkingRecipes(v, 2) = "HQ: Numinous Shield +1"
        WoodworkingRecipes(v, 3) = "85"
        v += 1

        WoodworkingRecipes(v, 0) = "Cermet Lance"
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber x2,Cermet Chunk x2"
        WoodworkingRecipes(v, 2) = "HQ: Cermet Lance +1"
        WoodworkingRecipes(v, 3) = "86, Alchemy (57)"
        v += 1

        WoodworkingRecipes(v, 0) = "Eremite's Wand"
        WoodworkingRecipes(v, 1) = "Earth,Willow Lumber,Hermit's Wand"
        WoodworkingRecipes(v, 2) = "HQ: Eremite's Wand +1"
        WoodworkingRecipes(v, 3) = "86"
        v += 1

        WoodworkingRecipes(v, 0) = "Dominus Shield"
        ' A three-step chain inside this table: Round Shield (74) feeds Numinous Shield (85), and
        ' that with Sanctified Lumber (73) feeds Dominus Shield (87).
        WoodworkingRecipes(v, 1) = "Earth,Sanctified Lumber,Numinous Shield"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "87"
        v += 1

        WoodworkingRecipes(v, 0) = "Mithran Fishing Rod"
        WoodworkingRecipes(v, 1) = "Wind,Rattan Lumber,Rainbow Thread"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "87"
        v += 1

        WoodworkingRecipes(v, 0) = "Royal Bed"
        WoodworkingRecipes(v, 1) = "Earth,Ebony Lumber,Gold Ingot,Damascene Cloth,Mahogany Lumber,Ruby,Gold Thread,Silk Cloth,Ancient Lumber"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "87, Goldsmithing (54), Clothcraft (59)"
        v += 1

        WoodworkingRecipes(v, 0) = "Whale Staff"
        WoodworkingRecipes(v, 1) = "Wind,Ash Lumber,Dolphin Staff"
        WoodworkingRecipes(v, 2) = "HQ: Whale Staff +1"
        WoodworkingRecipes(v, 3) = "87"
        v += 1

        WoodworkingRecipes(v, 0) = "Repeating Crossbow"
        WoodworkingRecipes(v, 1) = "Wind,Carbon Fiber,Coeurl Whisker,Darksteel Ingot,Mahogany Lumber,Rosewood Lumber,Scorpion Claw"
        WoodworkingRecipes(v, 2) = "HQ: Machine Crossbow"
        WoodworkingRecipes(v, 3) = "88, Smithing (59), Bonecraft (46)"
        v += 1

        WoodworkingRecipes(v, 0) = "Rosenbogen"
        WoodworkingRecipes(v, 1) = "Dark,Rapid Bow,Leshonki Bulb,Red Rose,Mercury,Fiend Blood,Dryad Root"
        WoodworkingRecipes(v, 2) = "HQ: Rosenbogen +1"
        WoodworkingRecipes(v, 3) = "88"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythic Pole"
        ' The Mythic Pole, Mythic Wand and Mythic Harp all take Ancient Lumber, so the word
        ' "Mythic" points to Ancient Lumber rather than to a log of the same name.
        WoodworkingRecipes(v, 1) = "Wind,Ancient Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Mythic Pole +1"
        WoodworkingRecipes(v, 3) = "89"
        v += 1

        WoodworkingRecipes(v, 0) = "Saltwater Aquarium"
        WoodworkingRecipes(v, 1) = "Light,Oak Lumber,Coral Fragment,Sieglinde Putty,Glass Sheet,Saltwater Set,Moorish Idol x3"
        ' The two aquarium rows at level 89 share every ingredient except the three fish.
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "89, Alchemy (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Bay Aquarium"
        WoodworkingRecipes(v, 1) = "Light,Oak Lumber,Coral Fragment,Sieglinde Putty,Glass Sheet,Saltwater Set,Bibikibo x3"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "89, Alchemy (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Armoire"
        ' Seven Ebony Lumber and one Gold Ingot make eight items in two tokens, with Goldsmithing
        ' 49 and no " (Sub)".
        WoodworkingRecipes(v, 1) = "Earth,Ebony Lumber x7,Gold Ingot"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "90, Goldsmithing (49)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythic Harp"
        WoodworkingRecipes(v, 1) = "Earth,Coeurl Whisker,Ancient Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Mythic Harp +1"
        WoodworkingRecipes(v, 3) = "90"
        v += 1

        WoodworkingRecipes(v, 0) = "Kabura Arrow x33"
        WoodworkingRecipes(v, 1) = "Earth,Bamboo Stick,Karimata Arrowheads,Giant Bird Fletchings,Ram Horn"
        WoodworkingRecipes(v, 2) = "HQ1: Kabura Arrow x66,HQ2: Kabura Arrow x99"
        WoodworkingRecipes(v, 3) = "91, Bonecraft (53)"
        v += 1

        WoodworkingRecipes(v, 0) = "Lacquer Tree Lumber"
        ' The Lacquer Tree Log feeds both this row and the sap row at 96. The Divine Log likewise
        ' feeds Divine Lumber and Divine Sap, and the Maple Log feeds Maple Lumber and Maple
        ' Sugar. One log name can lead to several results, so a lookup by ingredient can return
        ' more than one row.
        WoodworkingRecipes(v, 1) = "Wind,Lacquer Tree Log"
        WoodworkingRecipes(v, 2) = "HQ1: Lacquer Tree Lumber x2,HQ2: Lacquer Tree Lumber x3,HQ3: Lacquer Tree Lumber x4"
        WoodworkingRecipes(v, 3) = "91"
        v += 1

        WoodworkingRecipes(v, 0) = "Lacquer Tree Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Lacquer Tree Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Lacquer Tree Lumber x6,HQ2: Lacquer Tree Lumber x9,HQ3: Lacquer Tree Lumber x12"
        WoodworkingRecipes(v, 3) = "91"
        v += 1

        WoodworkingRecipes(v, 0) = "Barchha"
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot x2,Ash Lumber x2,Gold Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Barchha +1"
        WoodworkingRecipes(v, 3) = "92, Smithing (50), Goldsmithing (39)"
        v += 1

        WoodworkingRecipes(v, 0) = "Bloodwood Lumber"
        ' A count can be written with a space after the "x", and a count of one can be written
        ' out: "x 1" here, "x 3" in the batch row below. A parser that expects "x" directly
        ' followed by digits misses these.
        WoodworkingRecipes(v, 1) = "Wind,Bloodwood Log x 1"
        WoodworkingRecipes(v, 2) = "HQ1: Bloodwood Lumber x2,HQ2: Bloodwood Lumber x3,HQ3: Bloodwood Lumber x4"
        WoodworkingRecipes(v, 3) = "92"
        v += 1

        WoodworkingRecipes(v, 0) = "Bloodwood Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Bloodwood Log x 3,Bundling Twine x 1"
        WoodworkingRecipes(v, 2) = "HQ1: Bloodwood Lumber x 6,HQ2: Bloodwood Lumber x 9,HQ3: Bloodwood Lumber x 12"
        WoodworkingRecipes(v, 3) = "92"
        v += 1

        WoodworkingRecipes(v, 0) = "Divine Lumber"
        ' Divine Lumber at 92 is consumed by all five Cursed armor rows. Each of them also takes
        ' one Urushi, and the Cursed Togi takes two Divine Lumber.
        WoodworkingRecipes(v, 1) = "Wind,Divine Log"
        WoodworkingRecipes(v, 2) = "HQ1: Divine Lumber x2,HQ2: Divine Lumber x3,HQ3: Divine Lumber x4"
        WoodworkingRecipes(v, 3) = "92"
        v += 1

        WoodworkingRecipes(v, 0) = "Divine Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Divine Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Divine Lumber x6,HQ2: Divine Lumber x9,HQ3: Divine Lumber x12"
        WoodworkingRecipes(v, 3) = "92"
        v += 1

        WoodworkingRecipes(v, 0) = "Tsahyan Mask"
        WoodworkingRecipes(v, 1) = "Wind,Darksteel Sheet,Ebony Lumber x2,Giant Bird Plume x3,Manticore Hair,Avatar Blood"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "92, Smithing (48), Clothcraft (53)"
        v += 1

        WoodworkingRecipes(v, 0) = "Cursed Haidate"
        ' The cursed armor rows use Urushi and Divine Lumber, both made in this table, plus the
        ' plain armor piece.
        WoodworkingRecipes(v, 1) = "Earth,Animal Glue,Urushi,Divine Lumber,Haidate"
        ' HQ names can end in "-1" as well as "+1", so no sign can be assumed when reading an HQ
        ' name.
        WoodworkingRecipes(v, 2) = "HQ: Cursed Haidate -1"
        WoodworkingRecipes(v, 3) = "93"
        v += 1

        WoodworkingRecipes(v, 0) = "Gendawa"
        WoodworkingRecipes(v, 1) = "Wind,Ancient Lumber x2,Rainbow Cloth,Coeurl Whisker,Taurus Horn"
        WoodworkingRecipes(v, 2) = "HQ: Gendawa +1"
        WoodworkingRecipes(v, 3) = "93, Bonecraft (41)"
        v += 1

        WoodworkingRecipes(v, 0) = "Wyvern Spear"
        WoodworkingRecipes(v, 1) = "Earth,Iron Ingot,Mahogany Lumber,Tama-Hagane,Gold Thread,Wyvern Skin"
        WoodworkingRecipes(v, 2) = "HQ: Wyvern Spear +1"
        WoodworkingRecipes(v, 3) = "93, Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Cursed Sune-Ate"
        ' The Cursed Sune-Ate uses Wind, while the Cursed Haidate above uses Earth, though both
        ' take Animal Glue, Urushi and Divine Lumber with their armor piece. The Kote (Wind),
        ' Kabuto (Earth) and Togi (Wind) add Ancient Lumber.
        WoodworkingRecipes(v, 1) = "Wind,Animal Glue,Urushi,Divine Lumber,Sune-Ate"
        WoodworkingRecipes(v, 2) = "HQ: Cursed Sune-Ate -1"
        WoodworkingRecipes(v, 3) = "94"
        v += 1

        WoodworkingRecipes(v, 0) = "Eight-Sided Pole"
        WoodworkingRecipes(v, 1) = "Wind,Walnut Lumber x2,Mythril Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Eight-Sided Pole +1"
        WoodworkingRecipes(v, 3) = "94"
        v += 1

        WoodworkingRecipes(v, 0) = "The Big One"
        WoodworkingRecipes(v, 1) = "Ice,Mahogany Lumber,Ebony Lumber,Gold Sheet,Saruta Cotton,Beeswax,Animal Glue,Beetle Blood,Titanic Sawfish"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "94, Goldsmithing (41),Alchemy (52)"
        v += 1

        WoodworkingRecipes(v, 0) = "Bookshelf"
        WoodworkingRecipes(v, 1) = "Earth,Mahogany Lumber x3,Tufa x3"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "95, Goldsmithing (5)"
        v += 1

        WoodworkingRecipes(v, 0) = "Shigeto Bow"
        ' The two Wisteria Lumber come from no row in this table, while the Shortbow from level 15
        ' and the Urushi from level 59 are both made here. A Gold Sheet and Goldsmithing 39
        ' complete the row.
        WoodworkingRecipes(v, 1) = "Wind,Wisteria Lumber x2,Gold Sheet,Shortbow,Bamboo Stick,Urushi"
        WoodworkingRecipes(v, 2) = "HQ: Shigeto Bow +1"
        WoodworkingRecipes(v, 3) = "95, Goldsmithing (39)"
        v += 1

        WoodworkingRecipes(v, 0) = "Cerberus Bow"
        ' Two Bloodwood Lumber come from the level 92 rows. Neither the Cerberus Claw nor the
        ' Karakul Cloth has a row here.
        WoodworkingRecipes(v, 1) = "Wind,Bloodwood Lumber x2,Coeurl Whisker,Cerberus Claw,Karakul Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Cerberus Bow +1"
        WoodworkingRecipes(v, 3) = "96, Bonecraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Cursed Kote"
        WoodworkingRecipes(v, 1) = "Wind,Animal Glue,Urushi,Ancient Lumber,Divine Lumber,Kote"
        WoodworkingRecipes(v, 2) = "HQ: Cursed Kote -1"
        WoodworkingRecipes(v, 3) = "96"
        v += 1

        WoodworkingRecipes(v, 0) = "Lacquer Tree Sap x4"
        ' The base is 4, then 6, 8 and 10: each tier adds two rather than multiplying the base as
        ' the lumber rows do. Divine Sap at 97 has the same shape, with Water, a single log and a
        ' base of four, but gives no HQ.
        WoodworkingRecipes(v, 1) = "Water,Lacquer Tree Log"
        WoodworkingRecipes(v, 2) = "HQ1: Lacquer Tree Sap x6,HQ2: Lacquer Tree Sap x8,HQ3: Lacquer Tree Sap x10"
        WoodworkingRecipes(v, 3) = "96"
        v += 1

        WoodworkingRecipes(v, 0) = "Star Globe"
        ' Seven tokens hold eight items, with two Bast Parchment. Rosewood, Wisteria and Lacquer
        ' Tree Lumber are three different lumbers in one row.
        WoodworkingRecipes(v, 1) = "Wind,Rosewood Lumber,Garnet,Gold Thread,Animal Glue,Bast Parchment x2,Wisteria Lumber,Lacquer Tree Lumber"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "96, Goldsmithing (23)"
        v += 1

        WoodworkingRecipes(v, 0) = "Cursed Kabuto"
        WoodworkingRecipes(v, 1) = "Earth,Animal Glue,Urushi,Ancient Lumber,Divine Lumber,Zunari Kabuto"
        WoodworkingRecipes(v, 2) = "HQ: Cursed Kabuto -1"
        WoodworkingRecipes(v, 3) = "97"
        v += 1

        WoodworkingRecipes(v, 0) = "Divine Sap x4"
        WoodworkingRecipes(v, 1) = "Water,Divine Log"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "97"
        v += 1

        WoodworkingRecipes(v, 0) = "Cythara Anglica"
        WoodworkingRecipes(v, 1) = "Earth,Ebony Lumber x2,Coeurl Whisker,Ancient Lumber x2"
        WoodworkingRecipes(v, 2) = "HQ: Cythara Anglica +1"
        WoodworkingRecipes(v, 3) = "98"
        v += 1

        WoodworkingRecipes(v, 0) = "Royal Bookshelf"
        WoodworkingRecipes(v, 1) = "Earth,Brass Ingot,Mahogany Lumber x3,Ebony Lumber x2,Lacquer Tree Lumber x2"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "98, Goldsmithing (10)"
        v += 1

        WoodworkingRecipes(v, 0) = "Cursed Togi"
        WoodworkingRecipes(v, 1) = "Wind,Animal Glue,Tiger Leather,Urushi,Ancient Lumber x2,Divine Lumber x2,Hara-Ate"
        WoodworkingRecipes(v, 2) = "HQ: Cursed Togi -1"
        WoodworkingRecipes(v, 3) = "99, Leathercraft (41)"
        v += 1

        WoodworkingRecipes(v, 0) = "Lancewood Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Lancewood Log"
        WoodworkingRecipes(v, 2) = "HQ1: Lancewood Lumber x2,HQ2: Lancewood Lumber x3,HQ3: Lancewood Lumber x4"
        WoodworkingRecipes(v, 3) = "99"
        v += 1

        WoodworkingRecipes(v, 0) = "Lancewood Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Lancewood Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Lancewood Lumber x6,HQ2: Lancewood Lumber x9,HQ3: Lancewood Lumber x12"
        WoodworkingRecipes(v, 3) = "99"
        v += 1

        WoodworkingRecipes(v, 0) = "Primate Staff"
        ' The Kinkobo at 102 consumes this Primate Staff, made at 99, together with Ethereal
        ' Vermilion Lacquer. The staff itself takes a Vermilion Lacquer and two Cassia Lumber, and
        ' neither has a row here. Two other crafts follow: Smithing 47 and Goldsmithing 53.
        WoodworkingRecipes(v, 1) = "Wind,Darksteel Ingot,Gold Ingot,Yellow Rock x2,Mercury,Cassia Lumber x2,Vermilion Lacquer"
        WoodworkingRecipes(v, 2) = "HQ1: Primate Staff +1"
        WoodworkingRecipes(v, 3) = "99, Smithing (47), Goldsmithing (53)"
        v += 1

        WoodworkingRecipes(v, 0) = "Iron-Splitter"
        WoodworkingRecipes(v, 1) = "Wind,Walnut Lumber x2,Adaman Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Iron-Splitter +1"
        WoodworkingRecipes(v, 3) = "100, Smithing (60)"
        v += 1

        WoodworkingRecipes(v, 0) = "Orichalcum Lance"
        ' The Orichalcum Lance and the Orichalcum Scythe both take an Orichalcum Ingot and a Ruby.
        ' Their HQ results are Triton's Lance and Triton's Scythe, not "+1" names.
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot,Ash Lumber x2,Orichalcum Ingot,Ruby"
        WoodworkingRecipes(v, 2) = "HQ: Triton's Lance"
        WoodworkingRecipes(v, 3) = "100, Smithing (60), Goldsmithing (60)"
        v += 1

        WoodworkingRecipes(v, 0) = "Ox Tongue"
        WoodworkingRecipes(v, 1) = "Wind,Aquamarine,Adaman Ingot,Ash Lumber,Gold Ingot,Gold Thread"
        WoodworkingRecipes(v, 2) = "HQ: Ox Tongue +1"
        WoodworkingRecipes(v, 3) = "100, Smithing (60), Goldsmithing (57)"
        v += 1

        WoodworkingRecipes(v, 0) = "Staurobow"
        ' Eight single items go in under Wind, including a Flauros Whisker, which the Velocity Bow
        ' also uses. Bonecraft 59 is known and Smithing is "?".
        WoodworkingRecipes(v, 1) = "Wind,Darksteel Ingot,Mahogany Lumber,Ebony Lumber,Rattan Lumber,Carbon Fiber,Flauros Whisker,Unicorn Horn"
        WoodworkingRecipes(v, 2) = "HQ: Staurobow +1"
        WoodworkingRecipes(v, 3) = "100, Bonecraft (59), Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Steel-splitter"
        ' Both ingredients come from other rows: Steel Walnut Lumber at level 19 and the
        ' Iron-Splitter, whose row needs woodworking 100.
        WoodworkingRecipes(v, 1) = "Wind,Steel Walnut Lumber,Iron-Splitter"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "100"
        v += 1

        WoodworkingRecipes(v, 0) = "Mezraq"
        ' One row can mix count styles: "x 1" next to "x2".
        WoodworkingRecipes(v, 1) = "Wind,Bloodwood Lumber x 1,Imperial Wootz Ingot x2,Platinum Ingot x 1,Wamoura Silk x 1"
        WoodworkingRecipes(v, 2) = "HQ: Mezraq +1"
        ' The woodworking level goes above 100. This row needs 101 and the next needs 102, so a
        ' range check capped at 100 would reject both.
        WoodworkingRecipes(v, 3) = "101, Smithing (?), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Kinkobo"
        WoodworkingRecipes(v, 1) = "Wind,Ethereal Vermilion Lacquer,Primate Staff"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "102, Alchemy (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Arquebus"
        WoodworkingRecipes(v, 1) = "Fire,Steel Ingot x2,Brass Ingot,Mahogany Lumber"
        WoodworkingRecipes(v, 2) = "HQ1: Arquebus +1"
        ' Rows 338 to 407 start here. Their woodworking level is "?", so they cannot be placed by
        ' level. They follow the numbered rows, which climb from 1 to 102, and run in name order
        ' from Arquebus to Zweihander instead. Code that stops scanning once the level passes a
        ' limit has to treat these rows separately. "?" is not a number: Integer.Parse throws
        ' FormatException on it, so TryParse is needed.
        WoodworkingRecipes(v, 3) = "?, Goldsmithing (?), Smithing (50)"
        v += 1

        WoodworkingRecipes(v, 0) = "Battleaxe"
        ' The Battleaxe and the Greataxe share two Iron Ingot and a Holly Lumber under Fire. The
        ' Greataxe adds a Mythril Ingot and asks for Smithing 31 against 26 here.
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot x2,Holly Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Battleaxe +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (26)"
        v += 1

        WoodworkingRecipes(v, 0) = "Bhuj"
        WoodworkingRecipes(v, 1) = "Fire,Ebony Lumber,Gold Ingot,Steel Ingot,Darksteel Ingot x2,Mercury"
        WoodworkingRecipes(v, 2) = "HQ: Bhuj +1"
        WoodworkingRecipes(v, 3) = "?, Goldsmithing (44), Smithing (95)"
        v += 1

        WoodworkingRecipes(v, 0) = "Bronze Zaghnal"
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber,Bronze Ingot x2,Grass Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Bronze Zaghnal +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (8)"
        v += 1

        WoodworkingRecipes(v, 0) = "Buckler Plaque"
        ' The Buckler Plaque and the Shield Plaque both have column 2 "None" and Clothcraft "?".
        ' They share no ingredient beyond the Fire element, and they ask for Goldsmithing 94 and
        ' 84.
        WoodworkingRecipes(v, 1) = "Fire,Mythril Ingot,Silver Sheet,Mahogany Lumber,Platinum Ingot,Fluorite x2,Rainbow Velvet"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "?, Goldsmithing (94), Clothcraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Butachi"
        WoodworkingRecipes(v, 1) = "Fire,Brass Ingot,Darksteel Ingot,Adaman Ingot x2,Tama-Hagane,Ancient Lumber,Cotton Thread,Manta Leather"
        WoodworkingRecipes(v, 2) = "HQ: Butachi +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (100),Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Claymore"
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber,Steel Ingot x4,Lizard Skin"
        WoodworkingRecipes(v, 2) = "HQ: Claymore +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (32),Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Culverin"
        ' The " (Sub)" marker can follow a "?" as well as a number. A reader that wants to test
        ' the level for "?" has to remove the marker first. Smithing 100 is known here;
        ' Goldsmithing is not.
        WoodworkingRecipes(v, 1) = "Fire,Adaman Ingot,Darksteel Ingot x2,Mahogany Lumber,Brass Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Culverin +1"
        WoodworkingRecipes(v, 3) = "? (Sub), Smithing (100), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Darksteel Axe"
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot x2,Oak Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Darksteel Axe +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (62)"
        v += 1

        ' The second Darksteel Bolt x33 row, made from an ingot and Rosewood Lumber with an
        ' unknown level. A search by name reaches the level 62 bolt-heads row first.
        WoodworkingRecipes(v, 0) = "Darksteel Bolt x33"
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot,Rosewood Lumber"
        WoodworkingRecipes(v, 2) = "HQ1: Darksteel Bolt x66,HQ2: Darksteel Bolt x99"
        WoodworkingRecipes(v, 3) = "?, Smithing (64)"
        v += 1

        WoodworkingRecipes(v, 0) = "Darksteel Claymore"
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot x4,Chestnut Lumber,Ram Leather"
        WoodworkingRecipes(v, 2) = "HQ: Darksteel Claymore +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (60), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Darksteel Pick"
        ' The Darksteel Pick has the same shape as the Mythril Pick at level 8: Fire, one Elm
        ' Lumber and one ingot. Here the ingot is Darksteel, with Smithing 73 against the Mythril
        ' Pick's 47.
        WoodworkingRecipes(v, 1) = "Fire,Elm Lumber,Darksteel Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Darksteel Pick +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (73)"
        v += 1

        WoodworkingRecipes(v, 0) = "Darksteel Scythe"
        ' The metal scythes share one shape: three ingots, one lumber and a Grass Cloth under
        ' Fire. The Scythe uses Iron with Holly, the Mythril Scythe uses Mythril with Yew, and
        ' this row uses Darksteel with Yew. The Death Scythe adds a Steel Ingot and Fiend Blood to
        ' this form, with Smithing 93 and Alchemy 59.
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot x3,Yew Lumber,Grass Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Darksteel Scythe +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (78)"
        v += 1

        WoodworkingRecipes(v, 0) = "Darksteel Tabar"
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot x3,Oak Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Darksteel Tabar +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (83)"
        v += 1

        WoodworkingRecipes(v, 0) = "Darksteel Voulge"
        WoodworkingRecipes(v, 1) = "Fire,Brass Ingot,Darksteel Ingot x2,Ebony Lumber,Gold Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Darksteel Voulge +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (75), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Death Scythe"
        WoodworkingRecipes(v, 1) = "Fire,Steel Ingot,Darksteel Ingot x3,Yew Lumber,Grass Cloth,Fiend Blood"
        WoodworkingRecipes(v, 2) = "HQ: Death Scythe +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (93), Alchemy (59)"
        v += 1

        WoodworkingRecipes(v, 0) = "Diamond Knuckles"
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Sheet,Diamond x2,Platinum Sheet,Mahogany Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Diamond Knuckles +1"
        WoodworkingRecipes(v, 3) = "?, Goldsmithing (79), Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Dogwood Lumber"
        WoodworkingRecipes(v, 1) = "Wind,Dogwood Log"
        WoodworkingRecipes(v, 2) = "HQ1: Dogwood Lumber x2,HQ2: Dogwood Lumber x3,HQ3: Dogwood Lumber x4"
        ' Column 3 is "?" alone here: no woodworking number and no other craft.
        WoodworkingRecipes(v, 3) = "?"
        v += 1

        WoodworkingRecipes(v, 0) = "Dogwood Lumber x3"
        WoodworkingRecipes(v, 1) = "Lumberjack,Wind,Dogwood Log x3,Bundling Twine"
        WoodworkingRecipes(v, 2) = "HQ1: Dogwood Lumber x6,HQ2: Dogwood Lumber x9,HQ3: Dogwood Lumber x12"
        WoodworkingRecipes(v, 3) = "?"
        v += 1

        WoodworkingRecipes(v, 0) = "Fire Arrow x33"
        ' Six tokens hold seven items: an Iron Ingot, an Ash Lumber, Slime Oil, a Grass Cloth and
        ' two Bird Feather. Smithing "?" and Alchemy 79 are listed, while woodworking is unknown.
        WoodworkingRecipes(v, 1) = "Wind,Iron Ingot,Ash Lumber,Slime Oil,Grass Cloth,Bird Feather x2"
        WoodworkingRecipes(v, 2) = "HQ1: Fire Arrow x66,HQ2: Fire Arrow x99"
        WoodworkingRecipes(v, 3) = "?, Smithing (?), Alchemy (79)"
        v += 1

        WoodworkingRecipes(v, 0) = "Flamberge"
        WoodworkingRecipes(v, 1) = "Fire,Cockatrice Skin,Darksteel Ingot x6,Mahogany Lumber"
        WoodworkingRecipes(v, 2) = "HQ1: Flamberge +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (90), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Greataxe"
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot x2,Holly Lumber,Mythril Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Greataxe +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (31)"
        v += 1

        WoodworkingRecipes(v, 0) = "Greatsword"
        ' The Greatsword and the Mythril Claymore differ only in the Mythril Ingot count, five
        ' here and four there, with the same Dhalmel Leather and Holly Lumber. They ask for
        ' Smithing 52 and 41, and only the Greatsword gives a known Leathercraft level, 52.
        WoodworkingRecipes(v, 1) = "Fire,Dhalmel Leather,Holly Lumber,Mythril Ingot x5"
        WoodworkingRecipes(v, 2) = "HQ: Greatsword +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (52), Leathercraft (52)"
        v += 1

        ' Grenade x4 appears three times, with different ash and sulfur. Only the first, at level
        ' 21, has a known woodworking level.
        WoodworkingRecipes(v, 0) = "Grenade x4"
        WoodworkingRecipes(v, 1) = "Earth,Cluster Ash,Firesand x2,Sulfur,Iron Ingot,Ash Lumber"
        WoodworkingRecipes(v, 2) = "HQ1: Grenade x6,HQ2: Grenade x8,HQ3: Grenade x12"
        WoodworkingRecipes(v, 3) = "?, Smithing (?), Alchemy (54)"
        v += 1

        WoodworkingRecipes(v, 0) = "Grenade x4"
        WoodworkingRecipes(v, 1) = "Earth,Bomb Ash x3,Firesand x2,Yuhtunga Sulfur,Iron Ingot,Ash Lumber"
        WoodworkingRecipes(v, 2) = "HQ1: Grenade x6,HQ2: Grenade x8,HQ3: Grenade x12"
        WoodworkingRecipes(v, 3) = "?, Smithing (?), Alchemy (53)"
        v += 1

        WoodworkingRecipes(v, 0) = "Heavy Axe"
        WoodworkingRecipes(v, 1) = "Fire,Steel Ingot x3,Oak Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Heavy Axe +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (41)"
        v += 1

        WoodworkingRecipes(v, 0) = "Hellfire"
        WoodworkingRecipes(v, 1) = "Fire,Brass Ingot,Darksteel Ingot x2,Gold Ingot,Walnut Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Hellfire +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (89), Goldsmithing (54)"
        v += 1

        WoodworkingRecipes(v, 0) = "Hexagun"
        ' Bloodwood Lumber from level 92 is the second lumber here, next to Walnut. Smithing 77 is
        ' known, and Goldsmithing is "?".
        WoodworkingRecipes(v, 1) = "Fire,Steel Ingot,Darksteel Ingot,Walnut Lumber,Bloodwood Lumber,Gold Ingot,Mercury"
        WoodworkingRecipes(v, 2) = "HQ: Hexagun +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (77), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Hirenjaku"
        WoodworkingRecipes(v, 1) = "Fire,Copper Ingot,Tama-Hagane,Elm Lumber,Orichalcum Ingot,Ruby,Silk Thread,Manta Leather"
        WoodworkingRecipes(v, 2) = "HQ: Hirenjaku +1"
        WoodworkingRecipes(v, 3) = "?, Goldsmithing (93),Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Ivory Sickle"
        WoodworkingRecipes(v, 1) = "Wind,Mahogany Lumber,Platinum Ingot,Ram Leather,Oversized Fang"
        WoodworkingRecipes(v, 2) = "HQ: Ivory Sickle +1"
        WoodworkingRecipes(v, 3) = "?, Bonecraft (67), Goldsmithing (53)"
        v += 1

        WoodworkingRecipes(v, 0) = "Jindachi"
        ' The Jindachi and the Nodachi take the same items in the same counts except for the skin:
        ' Raptor Skin here and Lizard Skin for the Nodachi. They ask for Smithing 58 and 48.
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot x2,Ash Lumber,Copper Ingot,Raptor Skin,Tama-Hagane x2,Cotton Thread"
        WoodworkingRecipes(v, 2) = "HQ: Jindachi +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (58), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Kabutowari"
        WoodworkingRecipes(v, 1) = "Fire,Elm Lumber,Copper Ingot,Darksteel Ingot,Raptor Skin,Tama-Hagane,Cotton Thread"
        WoodworkingRecipes(v, 2) = "HQ: Kabutowari +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (74),Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Kheten"
        WoodworkingRecipes(v, 1) = "Fire,Steel Ingot x2,Darksteel Ingot,Rosewood Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Kheten +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Kilij"
        WoodworkingRecipes(v, 1) = "Fire,Mythril Ingot x2,Ebony Lumber,Gold Ingot x2,Lapis Lazuli,Turquoise,Marid Leather"
        WoodworkingRecipes(v, 2) = "HQ: Kilij +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (72), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Kodachi"
        ' The Kodachi and the Mikazuki differ only in the Mythril Ingot count, one here and three
        ' there, and ask for Smithing 53 and 76.
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber,Copper Ingot,Lizard Skin,Mythril Ingot,Tama-Hagane,Cotton Thread"
        WoodworkingRecipes(v, 2) = "HQ: Kodachi +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (53), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Kotetsu +1"
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot,Kotetsu,Silver Thread,Rosewood Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Shinkotetsu"
        WoodworkingRecipes(v, 3) = "?, Smithing (84)"
        v += 1

        ' The third Lightning Arrow x33 row, this one with Arrowwood Lumber and an unknown
        ' woodworking level.
        WoodworkingRecipes(v, 0) = "Lightning Arrow x33"
        WoodworkingRecipes(v, 1) = "Lightning,Steel Ingot,Arrowwood Lumber,Insect Wing x2"
        WoodworkingRecipes(v, 2) = "HQ1: Lightning Arrow x66,HQ2: Lightning Arrow x99"
        WoodworkingRecipes(v, 3) = "?, Alchemy (65)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mandibular Sickle"
        WoodworkingRecipes(v, 1) = "Wind,Darksteel Ingot,Ebony Lumber,Ram Leather,Antlion Jaw"
        WoodworkingRecipes(v, 2) = "HQ: Antlion Sickle"
        WoodworkingRecipes(v, 3) = "?, Bonecraft (47), Smithing (45)"
        v += 1

        WoodworkingRecipes(v, 0) = "Matchlock Gun"
        WoodworkingRecipes(v, 1) = "Fire,Walnut Lumber,Steel Ingot,Darksteel Ingot,Brass Ingot"
        WoodworkingRecipes(v, 2) = "HQ: Matchlock Gun +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (79), Goldsmithing (27)"
        v += 1

        WoodworkingRecipes(v, 0) = "Metal Knuckles"
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot,Iron Sheet,Holly Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Metal Knuckles +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (21)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mikazuki"
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber,Copper Ingot,Lizard Skin,Mythril Ingot x3,Tama-Hagane,Cotton Thread"
        WoodworkingRecipes(v, 2) = "HQ: Mikazuki +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (76),Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythril Axe"
        WoodworkingRecipes(v, 1) = "Fire,Chestnut Lumber,Mythril Ingot x2"
        WoodworkingRecipes(v, 2) = "HQ: Mythril Axe +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (42)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythril Bolt x33"
        WoodworkingRecipes(v, 1) = "Wind,Chestnut Lumber,Mythril Ingot"
        WoodworkingRecipes(v, 2) = "HQ1: Mythril Bolt x66,HQ2: Mythril Bolt x99"
        WoodworkingRecipes(v, 3) = "?, Smithing (46)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythril Claymore"
        WoodworkingRecipes(v, 1) = "Fire,Dhalmel Leather,Holly Lumber,Mythril Ingot x4"
        WoodworkingRecipes(v, 2) = "HQ: Fine Claymore"
        WoodworkingRecipes(v, 3) = "?, Smithing (41), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Mythril Scythe"
        WoodworkingRecipes(v, 1) = "Fire,Mythril Ingot x3,Yew Lumber,Grass Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Mythril Scythe +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (48)"
        v += 1

        WoodworkingRecipes(v, 0) = "Nadziak"
        WoodworkingRecipes(v, 1) = "Fire,Adaman Ingot,Gold Ingot,Oak Lumber,Mercury"
        WoodworkingRecipes(v, 2) = "HQ: Nadziak +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (93),Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Nagan"
        WoodworkingRecipes(v, 1) = "Fire,Adaman Ingot x6,Mahogany Lumber,Wyvern Skin"
        WoodworkingRecipes(v, 2) = "HQ: Nagan"
        WoodworkingRecipes(v, 3) = "?, Smithing (97), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Negoroshiki"
        WoodworkingRecipes(v, 1) = "Fire,Copper Ingot,Steel Ingot,Darksteel Ingot,Oak Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Negoroshiki +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (66), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Nodachi"
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot x2,Ash Lumber,Copper Ingot,Lizard Skin,Tama-Hagane x2,Cotton Thread"
        WoodworkingRecipes(v, 2) = "HQ: Nodachi +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (48), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Odorous Knife"
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot,White Steel,Magnolia Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Odorous Knife +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (70)"
        v += 1

        WoodworkingRecipes(v, 0) = "Orichalcum Scythe"
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot x2,Yew Lumber,Orichalcum Ingot,Ruby,Grass Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Triton's Scythe"
        WoodworkingRecipes(v, 3) = "?, Goldsmithing (94), Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Ram-Dao"
        WoodworkingRecipes(v, 1) = "Fire,Mahogany Lumber,Mythril Ingot x6,Raptor Skin"
        WoodworkingRecipes(v, 2) = "HQ: Ram-Dao +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (71), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Sainti"
        WoodworkingRecipes(v, 1) = "Fire,Brass Ingot,Steel Ingot,Rosewood Lumber,Gold Ingot x2,Mercury"
        WoodworkingRecipes(v, 2) = "HQ: Sainti"
        WoodworkingRecipes(v, 3) = "?, Goldsmithing (66)"
        v += 1

        WoodworkingRecipes(v, 0) = "Sakurafubuki"
        WoodworkingRecipes(v, 1) = "Fire,Elm Lumber,Copper Ingot,Cermet Chunk,Raptor Skin,Tama-Hagane,Silk Thread"
        WoodworkingRecipes(v, 2) = "HQ: Sakurafubuki +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (63), Alchemy (51)"
        v += 1

        WoodworkingRecipes(v, 0) = "Scythe"
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot x3,Holly Lumber,Grass Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Scythe +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (32)"
        v += 1

        WoodworkingRecipes(v, 0) = "Shield Plaque"
        WoodworkingRecipes(v, 1) = "Fire,Brass Ingot,Mythril Sheet,Rosewood Lumber,Gold Ingot,Gold Sheet,Turquoise,Rhodonite,Scarlet Linen"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "?, Goldsmithing (84), Clothcraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Shinobi-gatana"
        ' The Shinobi-gatana and the Wakizashi differ only in the thread, Cotton here and Silk
        ' there. The Uchigatana adds a second Iron Ingot to the Wakizashi form.
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot,Elm Lumber,Copper Ingot,Lizard Skin,Tama-Hagane,Cotton Thread"
        WoodworkingRecipes(v, 2) = "HQ: Shinobi-gatana +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (43), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Tabarzin"
        WoodworkingRecipes(v, 1) = "Fire,Adaman Ingot x2,Gold Ingot,Darksteel Ingot,Mahogany Lumber,Mercury"
        WoodworkingRecipes(v, 2) = "HQ: Tabarzin +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (99), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Tachi"
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot x3,Copper Ingot,Lizard Skin,Tama-Hagane,Cotton Thread,Ash Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Tachi +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (33), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Tomahawk"
        WoodworkingRecipes(v, 1) = "Fire,Brass Ingot,Steel Ingot,Ash Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Tomahawk +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (32), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Toporok"
        WoodworkingRecipes(v, 1) = "Fire,Adaman Ingot x3,Ebony Lumber,Gold Ingot,Painite x2,Mercury"
        WoodworkingRecipes(v, 2) = "HQ: Toporok +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (?), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Two-Handed Sword"
        ' The Claymore takes four Steel Ingot with Smithing 32, and this Two-Handed Sword takes
        ' three with Smithing 42. Both also take one Ash Lumber and one Lizard Skin. Fewer ingots
        ' do not mean a lower level.
        WoodworkingRecipes(v, 1) = "Fire,Ash Lumber,Steel Ingot x3,Lizard Skin"
        WoodworkingRecipes(v, 2) = "HQ: Two-Handed Sword +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (42), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Uchigatana"
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot x2,Elm Lumber,Copper Ingot,Lizard Skin,Tama-Hagane,Silk Thread"
        WoodworkingRecipes(v, 2) = "HQ: Uchigatana +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (53), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Viridian Urushi"
        WoodworkingRecipes(v, 1) = "Fire,Molybdenum Ore,Lacquer Tree Sap x4,Honey"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "?, Alchemy (?), Smithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Voulge"
        WoodworkingRecipes(v, 1) = "Fire,Brass Ingot,Steel Ingot x2,Mythril Ingot,Holly Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Voulge +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (36), Goldsmithing (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Wakizashi"
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot,Elm Lumber,Copper Ingot,Lizard Skin,Tama-Hagane,Silk Thread"
        WoodworkingRecipes(v, 2) = "HQ: Wakizashi +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (36), Leathercraft (?)"
        v += 1

        WoodworkingRecipes(v, 0) = "Warhammer"
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot x2,Elm Lumber"
        WoodworkingRecipes(v, 2) = "HQ: Warhammer +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (34)"
        v += 1

        WoodworkingRecipes(v, 0) = "Zaghnal"
        ' The three Zaghnal rows each take two ingots, one lumber and a Grass Cloth under Fire.
        ' The Bronze Zaghnal uses Bronze with Ash, this row uses Iron with Holly, and the level 19
        ' Mythril Zaghnal uses Mythril with Walnut. They ask for Smithing 8, 28 and 61.
        WoodworkingRecipes(v, 1) = "Fire,Iron Ingot x2,Holly Lumber,Grass Cloth"
        WoodworkingRecipes(v, 2) = "HQ: Zaghnal +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (28)"
        v += 1

        WoodworkingRecipes(v, 0) = "Zanbato"
        WoodworkingRecipes(v, 1) = "Fire,Copper Ingot,Iron Ingot,Darksteel Ingot x2,Tama-Hagane,Ash Lumber,Cotton Thread,Raptor Skin"
        WoodworkingRecipes(v, 2) = "HQ: Zanbato +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (89), Leathercraft (40)"
        v += 1

        WoodworkingRecipes(v, 0) = "Zweihander"
        ' The Zweihander takes the Darksteel Claymore's four Darksteel Ingot, Chestnut Lumber and
        ' Ram Leather and adds a Mythril Ingot, with Smithing 81 against 60. It is the last of the
        ' rows with level "?".
        WoodworkingRecipes(v, 1) = "Fire,Darksteel Ingot x4,Chestnut Lumber,Mythril Ingot,Ram Leather"
        WoodworkingRecipes(v, 2) = "HQ: Zweihander +1"
        WoodworkingRecipes(v, 3) = "?, Smithing (81), Leathercraft (?)"
        v += 1

        ' The breakdown rows, 408 to 433, start here. Column 0 names the recovered item with "
        ' (Desynthesis)" appended, and column 1 gives the element and the item being broken down.
        ' Column 2 lists what the HQ tiers return, not an upgraded result. Levels restart at 1
        ' here, so the table as a whole is not in level order; only each section is.
        WoodworkingRecipes(v, 0) = "Parchment (Desynthesis)"
        ' HQ1 returns Parchment, the very item that column 0 already names, so an HQ tier can
        ' repeat the base return. HQ2 and HQ3 both give the same single Maple Lumber.
        WoodworkingRecipes(v, 1) = "Lightning,Flute"
        ' Breakdown tiers return other materials, and "x1" states a count of one explicitly.
        WoodworkingRecipes(v, 2) = "HQ1: Parchment,HQ2: Maple Lumber x1,HQ3: Maple Lumber x1"
        WoodworkingRecipes(v, 3) = "1"
        v += 1

        WoodworkingRecipes(v, 0) = "Lauan Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Lauan Shield"
        WoodworkingRecipes(v, 2) = "HQ: Lauan Lumber x2"
        WoodworkingRecipes(v, 3) = "7"
        v += 1

        WoodworkingRecipes(v, 0) = "Ash Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Ash Pole"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "8"
        v += 1

        ' Four breakdown entries share the column 0 name "Ash Lumber (Desynthesis)", taking apart
        ' the Ash Pole, the Ash Staff, the Ash Club and the Ash Clogs. Only column 1 tells them
        ' apart, so a breakdown lookup has to use the item being broken down.
        WoodworkingRecipes(v, 0) = "Ash Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Ash Staff"
        WoodworkingRecipes(v, 2) = "HQ: Bat Fang"
        WoodworkingRecipes(v, 3) = "9"
        v += 1

        WoodworkingRecipes(v, 0) = "Ash Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Ash Club"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "9"
        v += 1

        WoodworkingRecipes(v, 0) = "Maple Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Maple Shield"
        WoodworkingRecipes(v, 2) = "HQ: Maple Lumber x2"
        WoodworkingRecipes(v, 3) = "11"
        v += 1

        WoodworkingRecipes(v, 0) = "Ash Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Ash Clogs"
        WoodworkingRecipes(v, 2) = "HQ: Sheep Leather"
        WoodworkingRecipes(v, 3) = "11"
        v += 1

        WoodworkingRecipes(v, 0) = "Willow Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Willow Wand"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "14"
        v += 1

        WoodworkingRecipes(v, 0) = "Holly Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Holly Staff"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "19"
        v += 1

        WoodworkingRecipes(v, 0) = "Linen Thread (Desynthesis)"
        ' The Yew Fishing Rod breakdown is split over two rows that swap base and HQ. This one
        ' returns Linen Thread with Yew Lumber at HQ, and the next does the reverse.
        WoodworkingRecipes(v, 1) = "Lightning,Yew Fishing Rod"
        WoodworkingRecipes(v, 2) = "HQ: Yew Lumber"
        WoodworkingRecipes(v, 3) = "20"
        v += 1

        WoodworkingRecipes(v, 0) = "Yew Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Yew Fishing Rod"
        WoodworkingRecipes(v, 2) = "HQ: Linen Thread"
        WoodworkingRecipes(v, 3) = "20"
        v += 1

        WoodworkingRecipes(v, 0) = "Parchment (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Piccolo"
        WoodworkingRecipes(v, 2) = "HQ: Holly Lumber"
        WoodworkingRecipes(v, 3) = "20"
        v += 1

        WoodworkingRecipes(v, 0) = "Maple Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Maple Harp"
        WoodworkingRecipes(v, 2) = "HQ: Coeurl Whisker x2"
        WoodworkingRecipes(v, 3) = "23"
        v += 1

        WoodworkingRecipes(v, 0) = "Yew Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Yew Wand"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "23"
        v += 1

        WoodworkingRecipes(v, 0) = "Chestnut Lumber (Desynthesis)"
        ' The Bouncer Club has no crafted row in this table, so a breakdown can take apart an item
        ' that the table never makes. The Misery Staff and the Hypno Staff further down are the
        ' same.
        WoodworkingRecipes(v, 1) = "Lightning,Bouncer Club"
        WoodworkingRecipes(v, 2) = "None"
        WoodworkingRecipes(v, 3) = "27"
        v += 1

        WoodworkingRecipes(v, 0) = "Elm Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Elm Staff"
        WoodworkingRecipes(v, 2) = "HQ1: Elm Lumber,HQ2: Ram Horn x1,HQ3: Ram Horn x1"
        WoodworkingRecipes(v, 3) = "31"
        v += 1

        WoodworkingRecipes(v, 0) = "Elm Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Misery Staff"
        ' Each of the three tiers returns a different item.
        WoodworkingRecipes(v, 2) = "HQ1: Elm Lumber,HQ2: Slime Oil,HQ3: Black Pearl"
        WoodworkingRecipes(v, 3) = "31"
        v += 1

        WoodworkingRecipes(v, 0) = "Chestnut Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Chestnut Wand"
        WoodworkingRecipes(v, 2) = "HQ: Bird Feather"
        WoodworkingRecipes(v, 3) = "32"
        v += 1

        WoodworkingRecipes(v, 0) = "Parchment (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Traversiere"
        WoodworkingRecipes(v, 2) = "HQ: Oak Lumber"
        WoodworkingRecipes(v, 3) = "37"
        v += 1

        WoodworkingRecipes(v, 0) = "Elm Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Elm Pole"
        WoodworkingRecipes(v, 2) = "HQ: Elm Lumber x2"
        WoodworkingRecipes(v, 3) = "46"
        v += 1

        WoodworkingRecipes(v, 0) = "Bronze Ingot (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Great Club"
        WoodworkingRecipes(v, 2) = "None"
        ' This other-craft level has no parentheses ("Smithing 14"), so a parser looking for
        ' "(level)" finds none here.
        WoodworkingRecipes(v, 3) = "54, Smithing 14"
        v += 1

        WoodworkingRecipes(v, 0) = "Silk Thread (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Tarutaru Fishing Rod"
        WoodworkingRecipes(v, 2) = "HQ: Walnut Lumber"
        WoodworkingRecipes(v, 3) = "63"
        v += 1

        WoodworkingRecipes(v, 0) = "Silk Thread (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Clothespole"
        ' The breakdowns of the Tarutaru rod and of the Clothespole both name Silk Thread in
        ' column 0 and the lumber as the HQ return. Each mirrors its craft row, which takes one
        ' lumber and one Silk Thread.
        WoodworkingRecipes(v, 2) = "HQ: Mahogany Lumber"
        WoodworkingRecipes(v, 3) = "77"
        v += 1

        WoodworkingRecipes(v, 0) = "Walnut Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Battle Staff"
        ' Two tiers only, giving 2 and then 4 Walnut Lumber.
        WoodworkingRecipes(v, 2) = "HQ1: Walnut Lumber x2,HQ2: Walnut Lumber x4"
        WoodworkingRecipes(v, 3) = "85"
        v += 1

        WoodworkingRecipes(v, 0) = "Walnut Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Eight-Sided Pole"
        ' The third tier returns a different material, six Mythril Nugget, instead of more lumber.
        WoodworkingRecipes(v, 2) = "HQ1: Walnut Lumber x2,HQ2: Walnut Lumber x6,HQ3: Mythril Nugget x6"
        WoodworkingRecipes(v, 3) = "94"
        v += 1

        ' Last entry, row 433. The method writes 434 rows (indices 0 through 433) and four columns
        ' (indices 0 through 3). The array must allow both bounds, or the first out-of-range
        ' assignment throws IndexOutOfRangeException and every row after it is left unset. If the
        ' array has more rows than this, the extra elements keep their default Nothing, so any
        ' scan past row 433 meets empty slots.
        WoodworkingRecipes(v, 0) = "Holly Lumber (Desynthesis)"
        WoodworkingRecipes(v, 1) = "Lightning,Hypno Staff"
        WoodworkingRecipes(v, 2) = "HQ: Peridot"
        ' "?" also appears in the breakdown section; this last row has no known level.
        WoodworkingRecipes(v, 3) = "?"

    End Sub

End Module
