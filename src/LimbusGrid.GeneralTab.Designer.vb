Partial Class LimbusGrid
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabLimbus = New System.Windows.Forms.TabControl()
        Me.tabLimbusGeneral = New System.Windows.Forms.TabPage()
        Me.GroupBox484 = New System.Windows.Forms.GroupBox()
        Me.Label1448 = New System.Windows.Forms.Label()
        Me.Label1447 = New System.Windows.Forms.Label()
        Me.Label1237 = New System.Windows.Forms.Label()
        Me.Label1238 = New System.Windows.Forms.Label()
        Me.Label1239 = New System.Windows.Forms.Label()
        Me.Label1240 = New System.Windows.Forms.Label()
        Me.Label1241 = New System.Windows.Forms.Label()
        Me.Label1242 = New System.Windows.Forms.Label()
        Me.Label1258 = New System.Windows.Forms.Label()
        Me.Label1259 = New System.Windows.Forms.Label()
        Me.Label1260 = New System.Windows.Forms.Label()
        Me.Label1261 = New System.Windows.Forms.Label()
        Me.Label1262 = New System.Windows.Forms.Label()
        Me.Label1263 = New System.Windows.Forms.Label()
        Me.Label1264 = New System.Windows.Forms.Label()
        Me.Label1265 = New System.Windows.Forms.Label()
        Me.Label1266 = New System.Windows.Forms.Label()
        Me.Label1267 = New System.Windows.Forms.Label()
        Me.Label1268 = New System.Windows.Forms.Label()
        Me.Label1269 = New System.Windows.Forms.Label()
        Me.Label1270 = New System.Windows.Forms.Label()
        Me.Label1271 = New System.Windows.Forms.Label()
        Me.Label1272 = New System.Windows.Forms.Label()
        Me.Label1273 = New System.Windows.Forms.Label()
        Me.Label1274 = New System.Windows.Forms.Label()
        Me.Label1275 = New System.Windows.Forms.Label()
        Me.Label1276 = New System.Windows.Forms.Label()
        Me.Label1277 = New System.Windows.Forms.Label()
        Me.Label1278 = New System.Windows.Forms.Label()
        Me.Label1279 = New System.Windows.Forms.Label()
        Me.Label1280 = New System.Windows.Forms.Label()
        Me.Label1281 = New System.Windows.Forms.Label()
        Me.Label1282 = New System.Windows.Forms.Label()
        Me.Label1283 = New System.Windows.Forms.Label()
        Me.Label1284 = New System.Windows.Forms.Label()
        Me.Label1285 = New System.Windows.Forms.Label()
        Me.Label1286 = New System.Windows.Forms.Label()
        Me.Label1287 = New System.Windows.Forms.Label()
        Me.Label1288 = New System.Windows.Forms.Label()
        Me.Label1289 = New System.Windows.Forms.Label()
        Me.Label1290 = New System.Windows.Forms.Label()
        Me.Label1291 = New System.Windows.Forms.Label()
        Me.Label1292 = New System.Windows.Forms.Label()
        Me.Label1293 = New System.Windows.Forms.Label()
        Me.Label1294 = New System.Windows.Forms.Label()
        Me.Label1295 = New System.Windows.Forms.Label()
        Me.Label1296 = New System.Windows.Forms.Label()
        Me.Label1297 = New System.Windows.Forms.Label()
        Me.Label1298 = New System.Windows.Forms.Label()
        Me.Label1434 = New System.Windows.Forms.Label()
        Me.Label1435 = New System.Windows.Forms.Label()
        Me.Label1436 = New System.Windows.Forms.Label()
        Me.Label1437 = New System.Windows.Forms.Label()
        Me.Label1438 = New System.Windows.Forms.Label()
        Me.Label1439 = New System.Windows.Forms.Label()
        Me.Label1440 = New System.Windows.Forms.Label()
        Me.Label1441 = New System.Windows.Forms.Label()
        Me.Label1442 = New System.Windows.Forms.Label()
        Me.Label1443 = New System.Windows.Forms.Label()
        Me.Label1444 = New System.Windows.Forms.Label()
        Me.Label1445 = New System.Windows.Forms.Label()
        Me.Label1446 = New System.Windows.Forms.Label()
        Me.tabLimbusApollyon = New System.Windows.Forms.TabPage()
        Me.tabCLimbusApollyon = New System.Windows.Forms.TabControl()
        Me.tabApollyonNW = New System.Windows.Forms.TabPage()
        Me.GroupBox110 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label639 = New System.Windows.Forms.Label()
        Me.Label638 = New System.Windows.Forms.Label()
        Me.Label633 = New System.Windows.Forms.Label()
        Me.Label634 = New System.Windows.Forms.Label()
        Me.Label629 = New System.Windows.Forms.Label()
        Me.Label628 = New System.Windows.Forms.Label()
        Me.Label558 = New System.Windows.Forms.Label()
        Me.Label557 = New System.Windows.Forms.Label()
        Me.Label548 = New System.Windows.Forms.Label()
        Me.Label550 = New System.Windows.Forms.Label()
        Me.GroupBox301 = New System.Windows.Forms.GroupBox()
        Me.Label743 = New System.Windows.Forms.Label()
        Me.GroupBox302 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label553 = New System.Windows.Forms.Label()
        Me.Label549 = New System.Windows.Forms.Label()
        Me.Label555 = New System.Windows.Forms.Label()
        Me.Label551 = New System.Windows.Forms.Label()
        Me.GroupBox303 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label566 = New System.Windows.Forms.Label()
        Me.Label561 = New System.Windows.Forms.Label()
        Me.Label563 = New System.Windows.Forms.Label()
        Me.Label564 = New System.Windows.Forms.Label()
        Me.Label562 = New System.Windows.Forms.Label()
        Me.Label565 = New System.Windows.Forms.Label()
        Me.tabApollyonSW = New System.Windows.Forms.TabPage()
        Me.GroupBox111 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label668 = New System.Windows.Forms.Label()
        Me.Label669 = New System.Windows.Forms.Label()
        Me.Label663 = New System.Windows.Forms.Label()
        Me.Label664 = New System.Windows.Forms.Label()
        Me.Label658 = New System.Windows.Forms.Label()
        Me.Label643 = New System.Windows.Forms.Label()
        Me.Label630 = New System.Windows.Forms.Label()
        Me.Label547 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label600 = New System.Windows.Forms.Label()
        Me.Label592 = New System.Windows.Forms.Label()
        Me.Label595 = New System.Windows.Forms.Label()
        Me.GroupBox307 = New System.Windows.Forms.GroupBox()
        Me.Label744 = New System.Windows.Forms.Label()
        Me.GroupBox308 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label589 = New System.Windows.Forms.Label()
        Me.Label588 = New System.Windows.Forms.Label()
        Me.Label593 = New System.Windows.Forms.Label()
        Me.Label591 = New System.Windows.Forms.Label()
        Me.GroupBox309 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label601 = New System.Windows.Forms.Label()
        Me.Label606 = New System.Windows.Forms.Label()
        Me.Label602 = New System.Windows.Forms.Label()
        Me.Label604 = New System.Windows.Forms.Label()
        Me.Label603 = New System.Windows.Forms.Label()
        Me.Label605 = New System.Windows.Forms.Label()
        Me.tabApollyonNE = New System.Windows.Forms.TabPage()
        Me.GroupBox313 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel29 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel30 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label716 = New System.Windows.Forms.Label()
        Me.Label713 = New System.Windows.Forms.Label()
        Me.Label704 = New System.Windows.Forms.Label()
        Me.Label699 = New System.Windows.Forms.Label()
        Me.Label698 = New System.Windows.Forms.Label()
        Me.Label648 = New System.Windows.Forms.Label()
        Me.Label647 = New System.Windows.Forms.Label()
        Me.Label645 = New System.Windows.Forms.Label()
        Me.Label599 = New System.Windows.Forms.Label()
        Me.Label587 = New System.Windows.Forms.Label()
        Me.Label579 = New System.Windows.Forms.Label()
        Me.Label570 = New System.Windows.Forms.Label()
        Me.Label694 = New System.Windows.Forms.Label()
        Me.Label693 = New System.Windows.Forms.Label()
        Me.Label688 = New System.Windows.Forms.Label()
        Me.Label575 = New System.Windows.Forms.Label()
        Me.Label572 = New System.Windows.Forms.Label()
        Me.Label580 = New System.Windows.Forms.Label()
        Me.GroupBox304 = New System.Windows.Forms.GroupBox()
        Me.Label747 = New System.Windows.Forms.Label()
        Me.GroupBox305 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label569 = New System.Windows.Forms.Label()
        Me.Label568 = New System.Windows.Forms.Label()
        Me.Label573 = New System.Windows.Forms.Label()
        Me.Label571 = New System.Windows.Forms.Label()
        Me.GroupBox306 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel27 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label581 = New System.Windows.Forms.Label()
        Me.Label586 = New System.Windows.Forms.Label()
        Me.Label582 = New System.Windows.Forms.Label()
        Me.Label584 = New System.Windows.Forms.Label()
        Me.Label583 = New System.Windows.Forms.Label()
        Me.Label585 = New System.Windows.Forms.Label()
        Me.tabApollyonSE = New System.Windows.Forms.TabPage()
        Me.GroupBox314 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel33 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label729 = New System.Windows.Forms.Label()
        Me.Label727 = New System.Windows.Forms.Label()
        Me.Label724 = New System.Windows.Forms.Label()
        Me.Label721 = New System.Windows.Forms.Label()
        Me.Label717 = New System.Windows.Forms.Label()
        Me.Label709 = New System.Windows.Forms.Label()
        Me.Label703 = New System.Windows.Forms.Label()
        Me.Label697 = New System.Windows.Forms.Label()
        Me.Label692 = New System.Windows.Forms.Label()
        Me.Label567 = New System.Windows.Forms.Label()
        Me.Label711 = New System.Windows.Forms.Label()
        Me.Label710 = New System.Windows.Forms.Label()
        Me.Label705 = New System.Windows.Forms.Label()
        Me.Label695 = New System.Windows.Forms.Label()
        Me.GroupBox310 = New System.Windows.Forms.GroupBox()
        Me.Label748 = New System.Windows.Forms.Label()
        Me.GroupBox311 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel32 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label609 = New System.Windows.Forms.Label()
        Me.Label608 = New System.Windows.Forms.Label()
        Me.Label613 = New System.Windows.Forms.Label()
        Me.Label611 = New System.Windows.Forms.Label()
        Me.GroupBox312 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel31 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label621 = New System.Windows.Forms.Label()
        Me.Label626 = New System.Windows.Forms.Label()
        Me.Label622 = New System.Windows.Forms.Label()
        Me.Label624 = New System.Windows.Forms.Label()
        Me.Label623 = New System.Windows.Forms.Label()
        Me.Label625 = New System.Windows.Forms.Label()
        Me.tabApollyonCentral = New System.Windows.Forms.TabPage()
        Me.GroupBox363 = New System.Windows.Forms.GroupBox()
        Me.Label750 = New System.Windows.Forms.Label()
        Me.GroupBox331 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel38 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label607 = New System.Windows.Forms.Label()
        Me.Label719 = New System.Windows.Forms.Label()
        Me.Label720 = New System.Windows.Forms.Label()
        Me.Label733 = New System.Windows.Forms.Label()
        Me.Label735 = New System.Windows.Forms.Label()
        Me.Label737 = New System.Windows.Forms.Label()
        Me.Label832 = New System.Windows.Forms.Label()
        Me.Label843 = New System.Windows.Forms.Label()
        Me.Label941 = New System.Windows.Forms.Label()
        Me.Label938 = New System.Windows.Forms.Label()
        Me.Label936 = New System.Windows.Forms.Label()
        Me.Label924 = New System.Windows.Forms.Label()
        Me.Label851 = New System.Windows.Forms.Label()
        Me.Label850 = New System.Windows.Forms.Label()
        Me.Label848 = New System.Windows.Forms.Label()
        Me.GroupBox332 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel34 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label681 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel37 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label686 = New System.Windows.Forms.Label()
        Me.Label674 = New System.Windows.Forms.Label()
        Me.Label675 = New System.Windows.Forms.Label()
        Me.Label676 = New System.Windows.Forms.Label()
        Me.Label680 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel36 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label677 = New System.Windows.Forms.Label()
        Me.Label685 = New System.Windows.Forms.Label()
        Me.Label684 = New System.Windows.Forms.Label()
        Me.Label679 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel35 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label678 = New System.Windows.Forms.Label()
        Me.Label683 = New System.Windows.Forms.Label()
        Me.Label682 = New System.Windows.Forms.Label()
        Me.tabApollyonCS = New System.Windows.Forms.TabPage()
        Me.GroupBox212 = New System.Windows.Forms.GroupBox()
        Me.GroupBox213 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel45 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label874 = New System.Windows.Forms.Label()
        Me.Label864 = New System.Windows.Forms.Label()
        Me.Label871 = New System.Windows.Forms.Label()
        Me.Label872 = New System.Windows.Forms.Label()
        Me.Label875 = New System.Windows.Forms.Label()
        Me.Label873 = New System.Windows.Forms.Label()
        Me.Label876 = New System.Windows.Forms.Label()
        Me.GroupBox424 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel44 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label883 = New System.Windows.Forms.Label()
        Me.Label880 = New System.Windows.Forms.Label()
        Me.Label877 = New System.Windows.Forms.Label()
        Me.Label882 = New System.Windows.Forms.Label()
        Me.Label878 = New System.Windows.Forms.Label()
        Me.Label879 = New System.Windows.Forms.Label()
        Me.Label881 = New System.Windows.Forms.Label()
        Me.GroupBox425 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel43 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label889 = New System.Windows.Forms.Label()
        Me.Label884 = New System.Windows.Forms.Label()
        Me.Label885 = New System.Windows.Forms.Label()
        Me.Label888 = New System.Windows.Forms.Label()
        Me.Label887 = New System.Windows.Forms.Label()
        Me.Label886 = New System.Windows.Forms.Label()
        Me.Label890 = New System.Windows.Forms.Label()
        Me.GroupBox211 = New System.Windows.Forms.GroupBox()
        Me.Label863 = New System.Windows.Forms.Label()
        Me.GroupBox210 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel40 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label891 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.GroupBox209 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel39 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel41 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label866 = New System.Windows.Forms.Label()
        Me.Label857 = New System.Windows.Forms.Label()
        Me.Label858 = New System.Windows.Forms.Label()
        Me.Label865 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel42 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label867 = New System.Windows.Forms.Label()
        Me.Label859 = New System.Windows.Forms.Label()
        Me.Label862 = New System.Windows.Forms.Label()
        Me.Label868 = New System.Windows.Forms.Label()
        Me.Label870 = New System.Windows.Forms.Label()
        Me.Label869 = New System.Windows.Forms.Label()
        Me.tabLimbusTemenos = New System.Windows.Forms.TabPage()
        Me.tabCLimbusTemenos = New System.Windows.Forms.TabControl()
        Me.tabTemenosWestern = New System.Windows.Forms.TabPage()
        Me.GroupBox316 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel48 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label372 = New System.Windows.Forms.Label()
        Me.Label373 = New System.Windows.Forms.Label()
        Me.Label367 = New System.Windows.Forms.Label()
        Me.Label368 = New System.Windows.Forms.Label()
        Me.Label362 = New System.Windows.Forms.Label()
        Me.Label363 = New System.Windows.Forms.Label()
        Me.Label955 = New System.Windows.Forms.Label()
        Me.Label953 = New System.Windows.Forms.Label()
        Me.Label951 = New System.Windows.Forms.Label()
        Me.Label949 = New System.Windows.Forms.Label()
        Me.Label947 = New System.Windows.Forms.Label()
        Me.Label945 = New System.Windows.Forms.Label()
        Me.Label673 = New System.Windows.Forms.Label()
        Me.Label667 = New System.Windows.Forms.Label()
        Me.Label662 = New System.Windows.Forms.Label()
        Me.Label345 = New System.Windows.Forms.Label()
        Me.Label347 = New System.Windows.Forms.Label()
        Me.Label328 = New System.Windows.Forms.Label()
        Me.Label330 = New System.Windows.Forms.Label()
        Me.Label326 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.Label389 = New System.Windows.Forms.Label()
        Me.Label388 = New System.Windows.Forms.Label()
        Me.GroupBox239 = New System.Windows.Forms.GroupBox()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.GroupBox228 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel47 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.GroupBox96 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel46 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.tabTemenosNorthern = New System.Windows.Forms.TabPage()
        Me.GroupBox242 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel51 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label443 = New System.Windows.Forms.Label()
        Me.Label438 = New System.Windows.Forms.Label()
        Me.Label442 = New System.Windows.Forms.Label()
        Me.Label432 = New System.Windows.Forms.Label()
        Me.Label425 = New System.Windows.Forms.Label()
        Me.Label450 = New System.Windows.Forms.Label()
        Me.Label449 = New System.Windows.Forms.Label()
        Me.Label447 = New System.Windows.Forms.Label()
        Me.Label430 = New System.Windows.Forms.Label()
        Me.Label423 = New System.Windows.Forms.Label()
        Me.Label422 = New System.Windows.Forms.Label()
        Me.Label414 = New System.Windows.Forms.Label()
        Me.Label410 = New System.Windows.Forms.Label()
        Me.Label408 = New System.Windows.Forms.Label()
        Me.Label436 = New System.Windows.Forms.Label()
        Me.Label417 = New System.Windows.Forms.Label()
        Me.Label429 = New System.Windows.Forms.Label()
        Me.Label409 = New System.Windows.Forms.Label()
        Me.Label421 = New System.Windows.Forms.Label()
        Me.Label403 = New System.Windows.Forms.Label()
        Me.Label413 = New System.Windows.Forms.Label()
        Me.Label390 = New System.Windows.Forms.Label()
        Me.Label407 = New System.Windows.Forms.Label()
        Me.GroupBox270 = New System.Windows.Forms.GroupBox()
        Me.Label749 = New System.Windows.Forms.Label()
        Me.GroupBox229 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel50 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.GroupBox230 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel49 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.tabTemenosEastern = New System.Windows.Forms.TabPage()
        Me.GroupBox243 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel54 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label517 = New System.Windows.Forms.Label()
        Me.Label520 = New System.Windows.Forms.Label()
        Me.Label508 = New System.Windows.Forms.Label()
        Me.Label511 = New System.Windows.Forms.Label()
        Me.Label499 = New System.Windows.Forms.Label()
        Me.Label501 = New System.Windows.Forms.Label()
        Me.Label490 = New System.Windows.Forms.Label()
        Me.Label492 = New System.Windows.Forms.Label()
        Me.Label480 = New System.Windows.Forms.Label()
        Me.Label483 = New System.Windows.Forms.Label()
        Me.Label473 = New System.Windows.Forms.Label()
        Me.Label474 = New System.Windows.Forms.Label()
        Me.Label464 = New System.Windows.Forms.Label()
        Me.Label466 = New System.Windows.Forms.Label()
        Me.Label455 = New System.Windows.Forms.Label()
        Me.Label456 = New System.Windows.Forms.Label()
        Me.Label457 = New System.Windows.Forms.Label()
        Me.Label459 = New System.Windows.Forms.Label()
        Me.Label460 = New System.Windows.Forms.Label()
        Me.Label1403 = New System.Windows.Forms.Label()
        Me.Label1457 = New System.Windows.Forms.Label()
        Me.Label1458 = New System.Windows.Forms.Label()
        Me.Label1459 = New System.Windows.Forms.Label()
        Me.GroupBox285 = New System.Windows.Forms.GroupBox()
        Me.Label523 = New System.Windows.Forms.Label()
        Me.GroupBox231 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel53 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.GroupBox232 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel52 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.tabTemenosCentral1 = New System.Windows.Forms.TabPage()
        Me.GroupBox244 = New System.Windows.Forms.GroupBox()
        Me.GroupBox290 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel59 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label488 = New System.Windows.Forms.Label()
        Me.Label487 = New System.Windows.Forms.Label()
        Me.GroupBox288 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel57 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label479 = New System.Windows.Forms.Label()
        Me.Label478 = New System.Windows.Forms.Label()
        Me.GroupBox289 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel58 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label482 = New System.Windows.Forms.Label()
        Me.Label481 = New System.Windows.Forms.Label()
        Me.GroupBox286 = New System.Windows.Forms.GroupBox()
        Me.Label477 = New System.Windows.Forms.Label()
        Me.GroupBox233 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel56 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.GroupBox234 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel55 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label323 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.Label321 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.tabTemenosCentral2 = New System.Windows.Forms.TabPage()
        Me.GroupBox291 = New System.Windows.Forms.GroupBox()
        Me.Label489 = New System.Windows.Forms.Label()
        Me.GroupBox235 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel61 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label325 = New System.Windows.Forms.Label()
        Me.Label329 = New System.Windows.Forms.Label()
        Me.Label331 = New System.Windows.Forms.Label()
        Me.Label327 = New System.Windows.Forms.Label()
        Me.GroupBox236 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel60 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label337 = New System.Windows.Forms.Label()
        Me.Label342 = New System.Windows.Forms.Label()
        Me.Label338 = New System.Windows.Forms.Label()
        Me.Label341 = New System.Windows.Forms.Label()
        Me.Label340 = New System.Windows.Forms.Label()
        Me.Label339 = New System.Windows.Forms.Label()
        Me.tabTemenosCentral3 = New System.Windows.Forms.TabPage()
        Me.GroupBox293 = New System.Windows.Forms.GroupBox()
        Me.GroupBox294 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel66 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label533 = New System.Windows.Forms.Label()
        Me.Label496 = New System.Windows.Forms.Label()
        Me.Label535 = New System.Windows.Forms.Label()
        Me.Label534 = New System.Windows.Forms.Label()
        Me.Label536 = New System.Windows.Forms.Label()
        Me.Label497 = New System.Windows.Forms.Label()
        Me.Label532 = New System.Windows.Forms.Label()
        Me.GroupBox295 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel65 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label527 = New System.Windows.Forms.Label()
        Me.Label505 = New System.Windows.Forms.Label()
        Me.Label498 = New System.Windows.Forms.Label()
        Me.Label531 = New System.Windows.Forms.Label()
        Me.Label530 = New System.Windows.Forms.Label()
        Me.Label529 = New System.Windows.Forms.Label()
        Me.Label528 = New System.Windows.Forms.Label()
        Me.GroupBox296 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel64 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label507 = New System.Windows.Forms.Label()
        Me.Label524 = New System.Windows.Forms.Label()
        Me.Label506 = New System.Windows.Forms.Label()
        Me.Label515 = New System.Windows.Forms.Label()
        Me.Label525 = New System.Windows.Forms.Label()
        Me.Label516 = New System.Windows.Forms.Label()
        Me.Label526 = New System.Windows.Forms.Label()
        Me.GroupBox292 = New System.Windows.Forms.GroupBox()
        Me.Label491 = New System.Windows.Forms.Label()
        Me.GroupBox237 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel63 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label344 = New System.Windows.Forms.Label()
        Me.Label348 = New System.Windows.Forms.Label()
        Me.Label350 = New System.Windows.Forms.Label()
        Me.Label346 = New System.Windows.Forms.Label()
        Me.GroupBox238 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel62 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label356 = New System.Windows.Forms.Label()
        Me.Label361 = New System.Windows.Forms.Label()
        Me.Label357 = New System.Windows.Forms.Label()
        Me.Label360 = New System.Windows.Forms.Label()
        Me.Label359 = New System.Windows.Forms.Label()
        Me.Label358 = New System.Windows.Forms.Label()
        Me.tabTemenosCentral4 = New System.Windows.Forms.TabPage()
        Me.GroupBox297 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel69 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label446 = New System.Windows.Forms.Label()
        Me.Label451 = New System.Windows.Forms.Label()
        Me.Label452 = New System.Windows.Forms.Label()
        Me.Label453 = New System.Windows.Forms.Label()
        Me.Label454 = New System.Windows.Forms.Label()
        Me.Label1460 = New System.Windows.Forms.Label()
        Me.Label1461 = New System.Windows.Forms.Label()
        Me.Label1462 = New System.Windows.Forms.Label()
        Me.Label1463 = New System.Windows.Forms.Label()
        Me.Label1464 = New System.Windows.Forms.Label()
        Me.Label1465 = New System.Windows.Forms.Label()
        Me.Label1466 = New System.Windows.Forms.Label()
        Me.Label1467 = New System.Windows.Forms.Label()
        Me.Label1468 = New System.Windows.Forms.Label()
        Me.Label1469 = New System.Windows.Forms.Label()
        Me.GroupBox240 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel67 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel68 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label375 = New System.Windows.Forms.Label()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Label380 = New System.Windows.Forms.Label()
        Me.Label379 = New System.Windows.Forms.Label()
        Me.Label378 = New System.Windows.Forms.Label()
        Me.Label376 = New System.Windows.Forms.Label()
        Me.Label377 = New System.Windows.Forms.Label()
        Me.tabTemenosBasement1 = New System.Windows.Forms.TabPage()
        Me.GroupBox427 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel71 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label898 = New System.Windows.Forms.Label()
        Me.Label899 = New System.Windows.Forms.Label()
        Me.GroupBox426 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel70 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label892 = New System.Windows.Forms.Label()
        Me.Label897 = New System.Windows.Forms.Label()
        Me.Label893 = New System.Windows.Forms.Label()
        Me.Label896 = New System.Windows.Forms.Label()
        Me.Label895 = New System.Windows.Forms.Label()
        Me.Label894 = New System.Windows.Forms.Label()
        Me.tabLimbus.SuspendLayout()
        Me.tabLimbusGeneral.SuspendLayout()
        Me.GroupBox484.SuspendLayout()
        Me.tabLimbusApollyon.SuspendLayout()
        Me.tabCLimbusApollyon.SuspendLayout()
        Me.tabApollyonNW.SuspendLayout()
        Me.GroupBox110.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.GroupBox301.SuspendLayout()
        Me.GroupBox302.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.GroupBox303.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.tabApollyonSW.SuspendLayout()
        Me.GroupBox111.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.GroupBox307.SuspendLayout()
        Me.GroupBox308.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.GroupBox309.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.tabApollyonNE.SuspendLayout()
        Me.GroupBox313.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        Me.GroupBox304.SuspendLayout()
        Me.GroupBox305.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.GroupBox306.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        Me.tabApollyonSE.SuspendLayout()
        Me.GroupBox314.SuspendLayout()
        Me.TableLayoutPanel33.SuspendLayout()
        Me.GroupBox310.SuspendLayout()
        Me.GroupBox311.SuspendLayout()
        Me.TableLayoutPanel32.SuspendLayout()
        Me.GroupBox312.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        Me.tabApollyonCentral.SuspendLayout()
        Me.GroupBox363.SuspendLayout()
        Me.GroupBox331.SuspendLayout()
        Me.TableLayoutPanel38.SuspendLayout()
        Me.GroupBox332.SuspendLayout()
        Me.TableLayoutPanel34.SuspendLayout()
        Me.TableLayoutPanel37.SuspendLayout()
        Me.TableLayoutPanel36.SuspendLayout()
        Me.TableLayoutPanel35.SuspendLayout()
        Me.tabApollyonCS.SuspendLayout()
        Me.GroupBox212.SuspendLayout()
        Me.GroupBox213.SuspendLayout()
        Me.TableLayoutPanel45.SuspendLayout()
        Me.GroupBox424.SuspendLayout()
        Me.TableLayoutPanel44.SuspendLayout()
        Me.GroupBox425.SuspendLayout()
        Me.TableLayoutPanel43.SuspendLayout()
        Me.GroupBox211.SuspendLayout()
        Me.GroupBox210.SuspendLayout()
        Me.TableLayoutPanel40.SuspendLayout()
        Me.GroupBox209.SuspendLayout()
        Me.TableLayoutPanel39.SuspendLayout()
        Me.TableLayoutPanel41.SuspendLayout()
        Me.TableLayoutPanel42.SuspendLayout()
        Me.tabLimbusTemenos.SuspendLayout()
        Me.tabCLimbusTemenos.SuspendLayout()
        Me.tabTemenosWestern.SuspendLayout()
        Me.GroupBox316.SuspendLayout()
        Me.TableLayoutPanel48.SuspendLayout()
        Me.GroupBox239.SuspendLayout()
        Me.GroupBox228.SuspendLayout()
        Me.TableLayoutPanel47.SuspendLayout()
        Me.GroupBox96.SuspendLayout()
        Me.TableLayoutPanel46.SuspendLayout()
        Me.tabTemenosNorthern.SuspendLayout()
        Me.GroupBox242.SuspendLayout()
        Me.TableLayoutPanel51.SuspendLayout()
        Me.GroupBox270.SuspendLayout()
        Me.GroupBox229.SuspendLayout()
        Me.TableLayoutPanel50.SuspendLayout()
        Me.GroupBox230.SuspendLayout()
        Me.TableLayoutPanel49.SuspendLayout()
        Me.tabTemenosEastern.SuspendLayout()
        Me.GroupBox243.SuspendLayout()
        Me.TableLayoutPanel54.SuspendLayout()
        Me.GroupBox285.SuspendLayout()
        Me.GroupBox231.SuspendLayout()
        Me.TableLayoutPanel53.SuspendLayout()
        Me.GroupBox232.SuspendLayout()
        Me.TableLayoutPanel52.SuspendLayout()
        Me.tabTemenosCentral1.SuspendLayout()
        Me.GroupBox244.SuspendLayout()
        Me.GroupBox290.SuspendLayout()
        Me.TableLayoutPanel59.SuspendLayout()
        Me.GroupBox288.SuspendLayout()
        Me.TableLayoutPanel57.SuspendLayout()
        Me.GroupBox289.SuspendLayout()
        Me.TableLayoutPanel58.SuspendLayout()
        Me.GroupBox286.SuspendLayout()
        Me.GroupBox233.SuspendLayout()
        Me.TableLayoutPanel56.SuspendLayout()
        Me.GroupBox234.SuspendLayout()
        Me.TableLayoutPanel55.SuspendLayout()
        Me.tabTemenosCentral2.SuspendLayout()
        Me.GroupBox291.SuspendLayout()
        Me.GroupBox235.SuspendLayout()
        Me.TableLayoutPanel61.SuspendLayout()
        Me.GroupBox236.SuspendLayout()
        Me.TableLayoutPanel60.SuspendLayout()
        Me.tabTemenosCentral3.SuspendLayout()
        Me.GroupBox293.SuspendLayout()
        Me.GroupBox294.SuspendLayout()
        Me.TableLayoutPanel66.SuspendLayout()
        Me.GroupBox295.SuspendLayout()
        Me.TableLayoutPanel65.SuspendLayout()
        Me.GroupBox296.SuspendLayout()
        Me.TableLayoutPanel64.SuspendLayout()
        Me.GroupBox292.SuspendLayout()
        Me.GroupBox237.SuspendLayout()
        Me.TableLayoutPanel63.SuspendLayout()
        Me.GroupBox238.SuspendLayout()
        Me.TableLayoutPanel62.SuspendLayout()
        Me.tabTemenosCentral4.SuspendLayout()
        Me.GroupBox297.SuspendLayout()
        Me.TableLayoutPanel69.SuspendLayout()
        Me.GroupBox240.SuspendLayout()
        Me.TableLayoutPanel67.SuspendLayout()
        Me.TableLayoutPanel68.SuspendLayout()
        Me.tabTemenosBasement1.SuspendLayout()
        Me.GroupBox427.SuspendLayout()
        Me.TableLayoutPanel71.SuspendLayout()
        Me.GroupBox426.SuspendLayout()
        Me.TableLayoutPanel70.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabLimbus
        '
        Me.tabLimbus.Controls.Add(Me.tabLimbusGeneral)
        Me.tabLimbus.Controls.Add(Me.tabLimbusApollyon)
        Me.tabLimbus.Controls.Add(Me.tabLimbusTemenos)
        Me.tabLimbus.Location = New System.Drawing.Point(0, 0)
        Me.tabLimbus.Name = "tabLimbus"
        Me.tabLimbus.SelectedIndex = 0
        Me.tabLimbus.Size = New System.Drawing.Size(880, 499)
        Me.tabLimbus.TabIndex = 11
        '
        'tabLimbusGeneral
        '
        Me.tabLimbusGeneral.BackColor = System.Drawing.SystemColors.Control
        Me.tabLimbusGeneral.Controls.Add(Me.GroupBox484)
        Me.tabLimbusGeneral.Location = New System.Drawing.Point(4, 22)
        Me.tabLimbusGeneral.Name = "tabLimbusGeneral"
        Me.tabLimbusGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLimbusGeneral.Size = New System.Drawing.Size(872, 473)
        Me.tabLimbusGeneral.TabIndex = 0
        Me.tabLimbusGeneral.Text = "General"
        '
        'GroupBox484
        '
        Me.GroupBox484.Controls.Add(Me.Label1448)
        Me.GroupBox484.Controls.Add(Me.Label1447)
        Me.GroupBox484.Controls.Add(Me.Label1237)
        Me.GroupBox484.Controls.Add(Me.Label1238)
        Me.GroupBox484.Controls.Add(Me.Label1239)
        Me.GroupBox484.Controls.Add(Me.Label1240)
        Me.GroupBox484.Controls.Add(Me.Label1241)
        Me.GroupBox484.Controls.Add(Me.Label1242)
        Me.GroupBox484.Controls.Add(Me.Label1258)
        Me.GroupBox484.Controls.Add(Me.Label1259)
        Me.GroupBox484.Controls.Add(Me.Label1260)
        Me.GroupBox484.Controls.Add(Me.Label1261)
        Me.GroupBox484.Controls.Add(Me.Label1262)
        Me.GroupBox484.Controls.Add(Me.Label1263)
        Me.GroupBox484.Controls.Add(Me.Label1264)
        Me.GroupBox484.Controls.Add(Me.Label1265)
        Me.GroupBox484.Controls.Add(Me.Label1266)
        Me.GroupBox484.Controls.Add(Me.Label1267)
        Me.GroupBox484.Controls.Add(Me.Label1268)
        Me.GroupBox484.Controls.Add(Me.Label1269)
        Me.GroupBox484.Controls.Add(Me.Label1270)
        Me.GroupBox484.Controls.Add(Me.Label1271)
        Me.GroupBox484.Controls.Add(Me.Label1272)
        Me.GroupBox484.Controls.Add(Me.Label1273)
        Me.GroupBox484.Controls.Add(Me.Label1274)
        Me.GroupBox484.Controls.Add(Me.Label1275)
        Me.GroupBox484.Controls.Add(Me.Label1276)
        Me.GroupBox484.Controls.Add(Me.Label1277)
        Me.GroupBox484.Controls.Add(Me.Label1278)
        Me.GroupBox484.Controls.Add(Me.Label1279)
        Me.GroupBox484.Controls.Add(Me.Label1280)
        Me.GroupBox484.Controls.Add(Me.Label1281)
        Me.GroupBox484.Controls.Add(Me.Label1282)
        Me.GroupBox484.Controls.Add(Me.Label1283)
        Me.GroupBox484.Controls.Add(Me.Label1284)
        Me.GroupBox484.Controls.Add(Me.Label1285)
        Me.GroupBox484.Controls.Add(Me.Label1286)
        Me.GroupBox484.Controls.Add(Me.Label1287)
        Me.GroupBox484.Controls.Add(Me.Label1288)
        Me.GroupBox484.Controls.Add(Me.Label1289)
        Me.GroupBox484.Controls.Add(Me.Label1290)
        Me.GroupBox484.Controls.Add(Me.Label1291)
        Me.GroupBox484.Controls.Add(Me.Label1292)
        Me.GroupBox484.Controls.Add(Me.Label1293)
        Me.GroupBox484.Controls.Add(Me.Label1294)
        Me.GroupBox484.Controls.Add(Me.Label1295)
        Me.GroupBox484.Controls.Add(Me.Label1296)
        Me.GroupBox484.Controls.Add(Me.Label1297)
        Me.GroupBox484.Controls.Add(Me.Label1298)
        Me.GroupBox484.Controls.Add(Me.Label1434)
        Me.GroupBox484.Controls.Add(Me.Label1435)
        Me.GroupBox484.Controls.Add(Me.Label1436)
        Me.GroupBox484.Controls.Add(Me.Label1437)
        Me.GroupBox484.Controls.Add(Me.Label1438)
        Me.GroupBox484.Controls.Add(Me.Label1439)
        Me.GroupBox484.Controls.Add(Me.Label1440)
        Me.GroupBox484.Controls.Add(Me.Label1441)
        Me.GroupBox484.Controls.Add(Me.Label1442)
        Me.GroupBox484.Controls.Add(Me.Label1443)
        Me.GroupBox484.Controls.Add(Me.Label1444)
        Me.GroupBox484.Controls.Add(Me.Label1445)
        Me.GroupBox484.Controls.Add(Me.Label1446)
        Me.GroupBox484.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox484.Name = "GroupBox484"
        Me.GroupBox484.Size = New System.Drawing.Size(388, 422)
        Me.GroupBox484.TabIndex = 4
        Me.GroupBox484.TabStop = False
        Me.GroupBox484.Text = "Artifact + Materials"
        '
        'Label1448
        '
        Me.Label1448.AutoSize = True
        Me.Label1448.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1448.ForeColor = System.Drawing.Color.Purple
        Me.Label1448.Location = New System.Drawing.Point(225, 17)
        Me.Label1448.Name = "Label1448"
        Me.Label1448.Size = New System.Drawing.Size(58, 14)
        Me.Label1448.TabIndex = 98
        Me.Label1448.Text = "Temenos"
        Me.Label1448.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1447
        '
        Me.Label1447.AutoSize = True
        Me.Label1447.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1447.ForeColor = System.Drawing.Color.Purple
        Me.Label1447.Location = New System.Drawing.Point(114, 17)
        Me.Label1447.Name = "Label1447"
        Me.Label1447.Size = New System.Drawing.Size(53, 14)
        Me.Label1447.TabIndex = 97
        Me.Label1447.Text = "Apollyon"
        Me.Label1447.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1237
        '
        Me.Label1237.AutoSize = True
        Me.Label1237.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1237.Location = New System.Drawing.Point(225, 325)
        Me.Label1237.Name = "Label1237"
        Me.Label1237.Size = New System.Drawing.Size(60, 14)
        Me.Label1237.TabIndex = 94
        Me.Label1237.Text = "Brilliantine"
        '
        'Label1238
        '
        Me.Label1238.AutoSize = True
        Me.Label1238.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1238.Location = New System.Drawing.Point(225, 135)
        Me.Label1238.Name = "Label1238"
        Me.Label1238.Size = New System.Drawing.Size(58, 14)
        Me.Label1238.TabIndex = 96
        Me.Label1238.Text = "Filet Lace"
        '
        'Label1239
        '
        Me.Label1239.AutoSize = True
        Me.Label1239.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1239.Location = New System.Drawing.Point(225, 249)
        Me.Label1239.Name = "Label1239"
        Me.Label1239.Size = New System.Drawing.Size(70, 14)
        Me.Label1239.TabIndex = 92
        Me.Label1239.Text = "Pantin Wire"
        '
        'Label1240
        '
        Me.Label1240.AutoSize = True
        Me.Label1240.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1240.Location = New System.Drawing.Point(225, 116)
        Me.Label1240.Name = "Label1240"
        Me.Label1240.Size = New System.Drawing.Size(98, 14)
        Me.Label1240.TabIndex = 95
        Me.Label1240.Text = "Silkworm Thread"
        '
        'Label1241
        '
        Me.Label1241.AutoSize = True
        Me.Label1241.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1241.Location = New System.Drawing.Point(225, 97)
        Me.Label1241.Name = "Label1241"
        Me.Label1241.Size = New System.Drawing.Size(97, 14)
        Me.Label1241.TabIndex = 93
        Me.Label1241.Text = "Luminian Thread"
        '
        'Label1242
        '
        Me.Label1242.AutoSize = True
        Me.Label1242.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1242.Location = New System.Drawing.Point(225, 382)
        Me.Label1242.Name = "Label1242"
        Me.Label1242.Size = New System.Drawing.Size(82, 14)
        Me.Label1242.TabIndex = 91
        Me.Label1242.Text = "Ecarlate Cloth"
        '
        'Label1258
        '
        Me.Label1258.AutoSize = True
        Me.Label1258.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1258.Location = New System.Drawing.Point(225, 363)
        Me.Label1258.Name = "Label1258"
        Me.Label1258.Size = New System.Drawing.Size(70, 14)
        Me.Label1258.TabIndex = 90
        Me.Label1258.Text = "Supple Skin"
        '
        'Label1259
        '
        Me.Label1259.AutoSize = True
        Me.Label1259.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1259.Location = New System.Drawing.Point(225, 344)
        Me.Label1259.Name = "Label1259"
        Me.Label1259.Size = New System.Drawing.Size(85, 14)
        Me.Label1259.TabIndex = 89
        Me.Label1259.Text = "Glittering Yarn"
        '
        'Label1260
        '
        Me.Label1260.AutoSize = True
        Me.Label1260.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1260.Location = New System.Drawing.Point(225, 401)
        Me.Label1260.Name = "Label1260"
        Me.Label1260.Size = New System.Drawing.Size(76, 14)
        Me.Label1260.TabIndex = 88
        Me.Label1260.Text = "Benedict Silk"
        '
        'Label1261
        '
        Me.Label1261.AutoSize = True
        Me.Label1261.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1261.Location = New System.Drawing.Point(225, 287)
        Me.Label1261.Name = "Label1261"
        Me.Label1261.Size = New System.Drawing.Size(98, 14)
        Me.Label1261.TabIndex = 87
        Me.Label1261.Text = "Ruby Silk Thread"
        '
        'Label1262
        '
        Me.Label1262.AutoSize = True
        Me.Label1262.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1262.Location = New System.Drawing.Point(225, 268)
        Me.Label1262.Name = "Label1262"
        Me.Label1262.Size = New System.Drawing.Size(96, 14)
        Me.Label1262.TabIndex = 86
        Me.Label1262.Text = "Chameleon Yarn"
        '
        'Label1263
        '
        Me.Label1263.AutoSize = True
        Me.Label1263.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1263.Location = New System.Drawing.Point(225, 306)
        Me.Label1263.Name = "Label1263"
        Me.Label1263.Size = New System.Drawing.Size(85, 14)
        Me.Label1263.TabIndex = 79
        Me.Label1263.Text = "Scarlet Odoshi"
        '
        'Label1264
        '
        Me.Label1264.AutoSize = True
        Me.Label1264.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1264.Location = New System.Drawing.Point(225, 230)
        Me.Label1264.Name = "Label1264"
        Me.Label1264.Size = New System.Drawing.Size(88, 14)
        Me.Label1264.TabIndex = 85
        Me.Label1264.Text = "Snowy Cermet"
        '
        'Label1265
        '
        Me.Label1265.AutoSize = True
        Me.Label1265.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1265.Location = New System.Drawing.Point(225, 211)
        Me.Label1265.Name = "Label1265"
        Me.Label1265.Size = New System.Drawing.Size(72, 14)
        Me.Label1265.TabIndex = 84
        Me.Label1265.Text = "Plaited Cord"
        '
        'Label1266
        '
        Me.Label1266.AutoSize = True
        Me.Label1266.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1266.Location = New System.Drawing.Point(225, 192)
        Me.Label1266.Name = "Label1266"
        Me.Label1266.Size = New System.Drawing.Size(95, 14)
        Me.Label1266.TabIndex = 83
        Me.Label1266.Text = "Ut. Gold Thread"
        '
        'Label1267
        '
        Me.Label1267.AutoSize = True
        Me.Label1267.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1267.Location = New System.Drawing.Point(225, 173)
        Me.Label1267.Name = "Label1267"
        Me.Label1267.Size = New System.Drawing.Size(99, 14)
        Me.Label1267.TabIndex = 82
        Me.Label1267.Text = "Cbl. Myth. Sheet"
        '
        'Label1268
        '
        Me.Label1268.AutoSize = True
        Me.Label1268.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1268.Location = New System.Drawing.Point(225, 154)
        Me.Label1268.Name = "Label1268"
        Me.Label1268.Size = New System.Drawing.Size(94, 14)
        Me.Label1268.TabIndex = 81
        Me.Label1268.Text = "Dark Orichalcum"
        '
        'Label1269
        '
        Me.Label1269.AutoSize = True
        Me.Label1269.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1269.Location = New System.Drawing.Point(225, 78)
        Me.Label1269.Name = "Label1269"
        Me.Label1269.Size = New System.Drawing.Size(68, 14)
        Me.Label1269.TabIndex = 80
        Me.Label1269.Text = "Diabolic Silk"
        '
        'Label1270
        '
        Me.Label1270.AutoSize = True
        Me.Label1270.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1270.Location = New System.Drawing.Point(225, 40)
        Me.Label1270.Name = "Label1270"
        Me.Label1270.Size = New System.Drawing.Size(68, 14)
        Me.Label1270.TabIndex = 78
        Me.Label1270.Text = "Coiled Yarn"
        '
        'Label1271
        '
        Me.Label1271.AutoSize = True
        Me.Label1271.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1271.Location = New System.Drawing.Point(225, 59)
        Me.Label1271.Name = "Label1271"
        Me.Label1271.Size = New System.Drawing.Size(83, 14)
        Me.Label1271.TabIndex = 77
        Me.Label1271.Text = "Smalt Leather"
        '
        'Label1272
        '
        Me.Label1272.AutoSize = True
        Me.Label1272.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1272.Location = New System.Drawing.Point(114, 325)
        Me.Label1272.Name = "Label1272"
        Me.Label1272.Size = New System.Drawing.Size(85, 14)
        Me.Label1272.TabIndex = 76
        Me.Label1272.Text = "Electrum Stud"
        '
        'Label1273
        '
        Me.Label1273.AutoSize = True
        Me.Label1273.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1273.Location = New System.Drawing.Point(114, 249)
        Me.Label1273.Name = "Label1273"
        Me.Label1273.Size = New System.Drawing.Size(88, 14)
        Me.Label1273.TabIndex = 75
        Me.Label1273.Text = "Corduroy Cloth"
        '
        'Label1274
        '
        Me.Label1274.AutoSize = True
        Me.Label1274.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1274.Location = New System.Drawing.Point(114, 135)
        Me.Label1274.Name = "Label1274"
        Me.Label1274.Size = New System.Drawing.Size(61, 14)
        Me.Label1274.TabIndex = 74
        Me.Label1274.Text = "Gold Stud"
        '
        'Label1275
        '
        Me.Label1275.AutoSize = True
        Me.Label1275.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1275.Location = New System.Drawing.Point(114, 116)
        Me.Label1275.Name = "Label1275"
        Me.Label1275.Size = New System.Drawing.Size(74, 14)
        Me.Label1275.TabIndex = 73
        Me.Label1275.Text = "Canvas Toile"
        '
        'Label1276
        '
        Me.Label1276.AutoSize = True
        Me.Label1276.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1276.Location = New System.Drawing.Point(114, 97)
        Me.Label1276.Name = "Label1276"
        Me.Label1276.Size = New System.Drawing.Size(96, 14)
        Me.Label1276.TabIndex = 72
        Me.Label1276.Text = "Flameshun Cloth"
        '
        'Label1277
        '
        Me.Label1277.AutoSize = True
        Me.Label1277.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1277.ForeColor = System.Drawing.Color.Purple
        Me.Label1277.Location = New System.Drawing.Point(68, 40)
        Me.Label1277.Name = "Label1277"
        Me.Label1277.Size = New System.Drawing.Size(31, 14)
        Me.Label1277.TabIndex = 57
        Me.Label1277.Text = "Bard"
        Me.Label1277.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1278
        '
        Me.Label1278.AutoSize = True
        Me.Label1278.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1278.ForeColor = System.Drawing.Color.Purple
        Me.Label1278.Location = New System.Drawing.Point(53, 382)
        Me.Label1278.Name = "Label1278"
        Me.Label1278.Size = New System.Drawing.Size(46, 14)
        Me.Label1278.TabIndex = 71
        Me.Label1278.Text = "Warrior"
        Me.Label1278.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1279
        '
        Me.Label1279.AutoSize = True
        Me.Label1279.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1279.ForeColor = System.Drawing.Color.Purple
        Me.Label1279.Location = New System.Drawing.Point(57, 116)
        Me.Label1279.Name = "Label1279"
        Me.Label1279.Size = New System.Drawing.Size(42, 14)
        Me.Label1279.TabIndex = 53
        Me.Label1279.Text = "Corsair"
        Me.Label1279.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1280
        '
        Me.Label1280.AutoSize = True
        Me.Label1280.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1280.ForeColor = System.Drawing.Color.Purple
        Me.Label1280.Location = New System.Drawing.Point(36, 97)
        Me.Label1280.Name = "Label1280"
        Me.Label1280.Size = New System.Drawing.Size(63, 14)
        Me.Label1280.TabIndex = 54
        Me.Label1280.Text = "Blue Mage"
        Me.Label1280.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1281
        '
        Me.Label1281.AutoSize = True
        Me.Label1281.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1281.ForeColor = System.Drawing.Color.Purple
        Me.Label1281.Location = New System.Drawing.Point(64, 363)
        Me.Label1281.Name = "Label1281"
        Me.Label1281.Size = New System.Drawing.Size(35, 14)
        Me.Label1281.TabIndex = 70
        Me.Label1281.Text = "Thief"
        Me.Label1281.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1282
        '
        Me.Label1282.AutoSize = True
        Me.Label1282.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1282.ForeColor = System.Drawing.Color.Purple
        Me.Label1282.Location = New System.Drawing.Point(15, 249)
        Me.Label1282.Name = "Label1282"
        Me.Label1282.Size = New System.Drawing.Size(84, 14)
        Me.Label1282.TabIndex = 52
        Me.Label1282.Text = "Puppetmaster"
        Me.Label1282.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1283
        '
        Me.Label1283.AutoSize = True
        Me.Label1283.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1283.ForeColor = System.Drawing.Color.Purple
        Me.Label1283.Location = New System.Drawing.Point(53, 325)
        Me.Label1283.Name = "Label1283"
        Me.Label1283.Size = New System.Drawing.Size(46, 14)
        Me.Label1283.TabIndex = 55
        Me.Label1283.Text = "Scholar"
        Me.Label1283.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1284
        '
        Me.Label1284.AutoSize = True
        Me.Label1284.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1284.ForeColor = System.Drawing.Color.Purple
        Me.Label1284.Location = New System.Drawing.Point(33, 344)
        Me.Label1284.Name = "Label1284"
        Me.Label1284.Size = New System.Drawing.Size(66, 14)
        Me.Label1284.TabIndex = 69
        Me.Label1284.Text = "Summoner"
        Me.Label1284.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1285
        '
        Me.Label1285.AutoSize = True
        Me.Label1285.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1285.ForeColor = System.Drawing.Color.Purple
        Me.Label1285.Location = New System.Drawing.Point(54, 135)
        Me.Label1285.Name = "Label1285"
        Me.Label1285.Size = New System.Drawing.Size(45, 14)
        Me.Label1285.TabIndex = 56
        Me.Label1285.Text = "Dancer"
        Me.Label1285.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1286
        '
        Me.Label1286.AutoSize = True
        Me.Label1286.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1286.ForeColor = System.Drawing.Color.Purple
        Me.Label1286.Location = New System.Drawing.Point(25, 59)
        Me.Label1286.Name = "Label1286"
        Me.Label1286.Size = New System.Drawing.Size(74, 14)
        Me.Label1286.TabIndex = 58
        Me.Label1286.Text = "Beastmaster"
        Me.Label1286.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1287
        '
        Me.Label1287.AutoSize = True
        Me.Label1287.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1287.ForeColor = System.Drawing.Color.Purple
        Me.Label1287.Location = New System.Drawing.Point(26, 401)
        Me.Label1287.Name = "Label1287"
        Me.Label1287.Size = New System.Drawing.Size(73, 14)
        Me.Label1287.TabIndex = 68
        Me.Label1287.Text = "White Mage"
        Me.Label1287.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1288
        '
        Me.Label1288.AutoSize = True
        Me.Label1288.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
