/*
 * Copies what the user typed into this form's numbered text boxes, and the Tag values of the first
 * 126 of them, into fixed slots of the static array ModuleInit.gTab, where any code reaching
 * ModuleInit can read them. SauvePanel does the copying in two passes: Text values go to slots 266
 * to 461, then Tag values go to slots 466 to 591. MyTimerEvent has the standard EventHandler
 * shape, so it can be attached to a timer's Tick or any similar event. When it runs it first calls
 * ModuleInit.MetFichDansgTab with the path held in ModuleInit.gPthFichCat, then calls
 * AffichePanelEnregistré, then repaints and shows the form. Both methods work on the one gTab
 * array, so whatever sits in its slots when one runs is what the other sees.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace IxtaZo
{
    public partial class Form64DRF : System.Windows.Forms.Form
    {
        #region Methods

        /// <summary>
        /// Writes the current state of the panel into ModuleInit.gTab with no loop and no checks,
        /// one assignment per control. The mapping is purely positional: the number in a text box's
        /// name fixes its slot. For Text the slot is 265 plus that number, and for Tag it is 465
        /// plus that number. Earlier contents of these slots are overwritten without being read.
        /// gTab must already exist and have at least 592 elements, since the highest slot written
        /// is 591. If the array is shorter, the first write past its end throws
        /// IndexOutOfRangeException. Every assignment made before that point stays in place,
        /// because nothing is rolled back.
        /// </summary>
        private void SauvePanel()
        {

            // First pass, covering Text. TextBox1 lands in slot 266, and each following box moves
            // one slot up. A WinForms TextBox returns an empty string rather than null when it
            // holds no text, so an empty box stores "" here. A later reader of these slots should
            // therefore expect empty strings, not nulls, for blank fields.
            ModuleInit.gTab[266] = TextBox1.Text;
            ModuleInit.gTab[267] = TextBox2.Text;
            ModuleInit.gTab[268] = TextBox3.Text;
            ModuleInit.gTab[269] = TextBox4.Text;
            ModuleInit.gTab[270] = TextBox5.Text;
            ModuleInit.gTab[271] = TextBox6.Text;
            ModuleInit.gTab[272] = TextBox7.Text;
            ModuleInit.gTab[273] = TextBox8.Text;
            ModuleInit.gTab[274] = TextBox9.Text;
            ModuleInit.gTab[275] = TextBox10.Text;
            ModuleInit.gTab[276] = TextBox11.Text;
            ModuleInit.gTab[277] = TextBox12.Text;
            ModuleInit.gTab[278] = TextBox13.Text;
            ModuleInit.gTab[279] = TextBox14.Text;
            ModuleInit.gTab[280] = TextBox15.Text;
            ModuleInit.gTab[281] = TextBox16.Text;
            ModuleInit.gTab[282] = TextBox17.Text;
            ModuleInit.gTab[283] = TextBox18.Text;
            ModuleInit.gTab[284] = TextBox19.Text;
            ModuleInit.gTab[285] = TextBox20.Text;
            ModuleInit.gTab[286] = TextBox21.Text;
            ModuleInit.gTab[287] = TextBox22.Text;
            ModuleInit.gTab[288] = TextBox23.Text;
            ModuleInit.gTab[289] = TextBox24.Text;
            ModuleInit.gTab[290] = TextBox25.Text;
            ModuleInit.gTab[291] = TextBox26.Text;
            ModuleInit.gTab[292] = TextBox27.Text;
            ModuleInit.gTab[293] = TextBox28.Text;
            ModuleInit.gTab[294] = TextBox29.Text;
            ModuleInit.gTab[295] = TextBox30.Text;
            ModuleInit.gTab[296] = TextBox31.Text;
            ModuleInit.gTab[297] = TextBox32.Text;
            ModuleInit.gTab[298] = TextBox33.Text;
            ModuleInit.gTab[299] = TextBox34.Text;
            ModuleInit.gTab[300] = TextBox35.Text;
            ModuleInit.gTab[301] = TextBox36.Text;
            ModuleInit.gTab[302] = TextBox37.Text;
            ModuleInit.gTab[303] = TextBox38.Text;
            ModuleInit.gTab[304] = TextBox39.Text;
            ModuleInit.gTab[305] = TextBox40.Text;
            ModuleInit.gTab[306] = TextBox41.Text;
            ModuleInit.gTab[307] = TextBox42.Text;
            ModuleInit.gTab[308] = TextBox43.Text;
            ModuleInit.gTab[309] = TextBox44.Text;
            ModuleInit.gTab[310] = TextBox45.Text;
            ModuleInit.gTab[311] = TextBox46.Text;
            ModuleInit.gTab[312] = TextBox47.Text;
            ModuleInit.gTab[313] = TextBox48.Text;
            ModuleInit.gTab[314] = TextBox49.Text;
            // Worked check of the offset rule: 265 + 50 = 315, so TextBox50 lands in slot 315. To
            // move or insert a box, the slot must be renumbered by hand along with every later
            // line. Nothing here derives the index from the control, so a slip would silently
            // shift values into neighbouring slots.
            ModuleInit.gTab[315] = TextBox50.Text;
            ModuleInit.gTab[316] = TextBox51.Text;
            ModuleInit.gTab[317] = TextBox52.Text;
            ModuleInit.gTab[318] = TextBox53.Text;
            ModuleInit.gTab[319] = TextBox54.Text;
            ModuleInit.gTab[320] = TextBox55.Text;
            ModuleInit.gTab[321] = TextBox56.Text;
            ModuleInit.gTab[322] = TextBox57.Text;
            ModuleInit.gTab[323] = TextBox58.Text;
            ModuleInit.gTab[324] = TextBox59.Text;
            ModuleInit.gTab[325] = TextBox60.Text;
            ModuleInit.gTab[326] = TextBox61.Text;
            ModuleInit.gTab[327] = TextBox62.Text;
            ModuleInit.gTab[328] = TextBox63.Text;
            ModuleInit.gTab[329] = TextBox64.Text;
            ModuleInit.gTab[330] = TextBox65.Text;
            ModuleInit.gTab[331] = TextBox66.Text;
            ModuleInit.gTab[332] = TextBox67.Text;
            ModuleInit.gTab[333] = TextBox68.Text;
            ModuleInit.gTab[334] = TextBox69.Text;
            ModuleInit.gTab[335] = TextBox70.Text;
            ModuleInit.gTab[336] = TextBox71.Text;
            ModuleInit.gTab[337] = TextBox72.Text;
            ModuleInit.gTab[338] = TextBox73.Text;
            ModuleInit.gTab[339] = TextBox74.Text;
            ModuleInit.gTab[340] = TextBox75.Text;
            ModuleInit.gTab[341] = TextBox76.Text;
            ModuleInit.gTab[342] = TextBox77.Text;
            ModuleInit.gTab[343] = TextBox78.Text;
            ModuleInit.gTab[344] = TextBox79.Text;
            ModuleInit.gTab[345] = TextBox80.Text;
            ModuleInit.gTab[346] = TextBox81.Text;
            ModuleInit.gTab[347] = TextBox82.Text;
            ModuleInit.gTab[348] = TextBox83.Text;
            ModuleInit.gTab[349] = TextBox84.Text;
            ModuleInit.gTab[350] = TextBox85.Text;
            ModuleInit.gTab[351] = TextBox86.Text;
            ModuleInit.gTab[352] = TextBox87.Text;
            ModuleInit.gTab[353] = TextBox88.Text;
            ModuleInit.gTab[354] = TextBox89.Text;
            ModuleInit.gTab[355] = TextBox90.Text;
            ModuleInit.gTab[356] = TextBox91.Text;
            ModuleInit.gTab[357] = TextBox92.Text;
            ModuleInit.gTab[358] = TextBox93.Text;
            ModuleInit.gTab[359] = TextBox94.Text;
            ModuleInit.gTab[360] = TextBox95.Text;
            ModuleInit.gTab[361] = TextBox96.Text;
            ModuleInit.gTab[362] = TextBox97.Text;
            ModuleInit.gTab[363] = TextBox98.Text;
            ModuleInit.gTab[364] = TextBox99.Text;
            // Slot 365 = 265 + 100. The pairing of one box per slot holds without gaps through
            // this whole run of assignments.
            ModuleInit.gTab[365] = TextBox100.Text;
            ModuleInit.gTab[366] = TextBox101.Text;
            ModuleInit.gTab[367] = TextBox102.Text;
            ModuleInit.gTab[368] = TextBox103.Text;
            ModuleInit.gTab[369] = TextBox104.Text;
            ModuleInit.gTab[370] = TextBox105.Text;
            ModuleInit.gTab[371] = TextBox106.Text;
            ModuleInit.gTab[372] = TextBox107.Text;
            ModuleInit.gTab[373] = TextBox108.Text;
            ModuleInit.gTab[374] = TextBox109.Text;
            ModuleInit.gTab[375] = TextBox110.Text;
            ModuleInit.gTab[376] = TextBox111.Text;
            ModuleInit.gTab[377] = TextBox112.Text;
            ModuleInit.gTab[378] = TextBox113.Text;
            ModuleInit.gTab[379] = TextBox114.Text;
            ModuleInit.gTab[380] = TextBox115.Text;
            ModuleInit.gTab[381] = TextBox116.Text;
            ModuleInit.gTab[382] = TextBox117.Text;
            ModuleInit.gTab[383] = TextBox118.Text;
            ModuleInit.gTab[384] = TextBox119.Text;
            ModuleInit.gTab[385] = TextBox120.Text;
            ModuleInit.gTab[386] = TextBox121.Text;
            ModuleInit.gTab[387] = TextBox122.Text;
            ModuleInit.gTab[388] = TextBox123.Text;
            ModuleInit.gTab[389] = TextBox124.Text;
            ModuleInit.gTab[390] = TextBox125.Text;
            ModuleInit.gTab[391] = TextBox126.Text;
            ModuleInit.gTab[392] = TextBox127.Text;
            ModuleInit.gTab[393] = TextBox128.Text;
            ModuleInit.gTab[394] = TextBox129.Text;
            ModuleInit.gTab[395] = TextBox130.Text;
            ModuleInit.gTab[396] = TextBox131.Text;
            ModuleInit.gTab[397] = TextBox132.Text;
            ModuleInit.gTab[398] = TextBox133.Text;
            ModuleInit.gTab[399] = TextBox134.Text;
            ModuleInit.gTab[400] = TextBox135.Text;
            ModuleInit.gTab[401] = TextBox136.Text;
            ModuleInit.gTab[402] = TextBox137.Text;
            ModuleInit.gTab[403] = TextBox138.Text;
            ModuleInit.gTab[404] = TextBox139.Text;
            ModuleInit.gTab[405] = TextBox140.Text;
            ModuleInit.gTab[406] = TextBox141.Text;
            ModuleInit.gTab[407] = TextBox142.Text;
            ModuleInit.gTab[408] = TextBox143.Text;
            ModuleInit.gTab[409] = TextBox144.Text;
            ModuleInit.gTab[410] = TextBox145.Text;
            ModuleInit.gTab[411] = TextBox146.Text;
            ModuleInit.gTab[412] = TextBox147.Text;
            ModuleInit.gTab[413] = TextBox148.Text;
            ModuleInit.gTab[414] = TextBox149.Text;
            ModuleInit.gTab[415] = TextBox150.Text;
            ModuleInit.gTab[416] = TextBox151.Text;
            ModuleInit.gTab[417] = TextBox152.Text;
            ModuleInit.gTab[418] = TextBox153.Text;
            ModuleInit.gTab[419] = TextBox154.Text;
            ModuleInit.gTab[420] = TextBox155.Text;
            ModuleInit.gTab[421] = TextBox156.Text;
            ModuleInit.gTab[422] = TextBox157.Text;
            ModuleInit.gTab[423] = TextBox158.Text;
            ModuleInit.gTab[424] = TextBox159.Text;
            // TextBox160 goes to slot 425 by the same rule. These slots are contiguous, so code
            // that reads the block from gTab can treat slots 266 to 461 as one sequence in box
            // order.
            ModuleInit.gTab[425] = TextBox160.Text;
            ModuleInit.gTab[426] = TextBox161.Text;
            ModuleInit.gTab[427] = TextBox162.Text;
            ModuleInit.gTab[428] = TextBox163.Text;
            ModuleInit.gTab[429] = TextBox164.Text;
            ModuleInit.gTab[430] = TextBox165.Text;
            ModuleInit.gTab[431] = TextBox166.Text;
            ModuleInit.gTab[432] = TextBox167.Text;
            ModuleInit.gTab[433] = TextBox168.Text;
            ModuleInit.gTab[434] = TextBox169.Text;
            ModuleInit.gTab[435] = TextBox170.Text;
            ModuleInit.gTab[436] = TextBox171.Text;
            ModuleInit.gTab[437] = TextBox172.Text;
            ModuleInit.gTab[438] = TextBox173.Text;
            ModuleInit.gTab[439] = TextBox174.Text;
            ModuleInit.gTab[440] = TextBox175.Text;
            ModuleInit.gTab[441] = TextBox176.Text;
            ModuleInit.gTab[442] = TextBox177.Text;
            ModuleInit.gTab[443] = TextBox178.Text;
            ModuleInit.gTab[444] = TextBox179.Text;
            ModuleInit.gTab[445] = TextBox180.Text;
            ModuleInit.gTab[446] = TextBox181.Text;
            ModuleInit.gTab[447] = TextBox182.Text;
            ModuleInit.gTab[448] = TextBox183.Text;
            ModuleInit.gTab[449] = TextBox184.Text;
            ModuleInit.gTab[450] = TextBox185.Text;
            ModuleInit.gTab[451] = TextBox186.Text;
            ModuleInit.gTab[452] = TextBox187.Text;
            ModuleInit.gTab[453] = TextBox188.Text;
            ModuleInit.gTab[454] = TextBox189.Text;
            ModuleInit.gTab[455] = TextBox190.Text;
            ModuleInit.gTab[456] = TextBox191.Text;
            ModuleInit.gTab[457] = TextBox192.Text;
            ModuleInit.gTab[458] = TextBox193.Text;
            ModuleInit.gTab[459] = TextBox194.Text;
            ModuleInit.gTab[460] = TextBox195.Text;
            // Last Text assignment: TextBox196 goes to slot 461 (265 + 196). Slots 462 to 465 are
            // not written by this method, so they keep whatever gTab already held there.
            ModuleInit.gTab[461] = TextBox196.Text;

            // Second pass, covering Tag. TextBox1.Tag lands in slot 466, so the offset here is 465
            // instead of 265. Tag is typed as object, so Conversions.ToString from the Visual
            // Basic runtime turns it into a string using that library's conversion rules. Only
            // boxes 1 to 126 have their Tag copied; Tags of boxes 127 to 196 are not stored by
            // this method. Because this pass runs after the Text pass, a failure here still leaves
            // all 196 Text slots already updated.
            ModuleInit.gTab[466] = Conversions.ToString(TextBox1.Tag);
            ModuleInit.gTab[467] = Conversions.ToString(TextBox2.Tag);
            ModuleInit.gTab[468] = Conversions.ToString(TextBox3.Tag);
            ModuleInit.gTab[469] = Conversions.ToString(TextBox4.Tag);
            ModuleInit.gTab[470] = Conversions.ToString(TextBox5.Tag);
            ModuleInit.gTab[471] = Conversions.ToString(TextBox6.Tag);
            ModuleInit.gTab[472] = Conversions.ToString(TextBox7.Tag);
            ModuleInit.gTab[473] = Conversions.ToString(TextBox8.Tag);
            ModuleInit.gTab[474] = Conversions.ToString(TextBox9.Tag);
            ModuleInit.gTab[475] = Conversions.ToString(TextBox10.Tag);
            ModuleInit.gTab[476] = Conversions.ToString(TextBox11.Tag);
            ModuleInit.gTab[477] = Conversions.ToString(TextBox12.Tag);
            ModuleInit.gTab[478] = Conversions.ToString(TextBox13.Tag);
            ModuleInit.gTab[479] = Conversions.ToString(TextBox14.Tag);
            ModuleInit.gTab[480] = Conversions.ToString(TextBox15.Tag);
            ModuleInit.gTab[481] = Conversions.ToString(TextBox16.Tag);
            ModuleInit.gTab[482] = Conversions.ToString(TextBox17.Tag);
            ModuleInit.gTab[483] = Conversions.ToString(TextBox18.Tag);
            ModuleInit.gTab[484] = Conversions.ToString(TextBox19.Tag);
            ModuleInit.gTab[485] = Conversions.ToString(TextBox20.Tag);
            ModuleInit.gTab[486] = Conversions.ToString(TextBox21.Tag);
            ModuleInit.gTab[487] = Conversions.ToString(TextBox22.Tag);
            ModuleInit.gTab[488] = Conversions.ToString(TextBox23.Tag);
            ModuleInit.gTab[489] = Conversions.ToString(TextBox24.Tag);
            ModuleInit.gTab[490] = Conversions.ToString(TextBox25.Tag);
            ModuleInit.gTab[491] = Conversions.ToString(TextBox26.Tag);
            ModuleInit.gTab[492] = Conversions.ToString(TextBox27.Tag);
            ModuleInit.gTab[493] = Conversions.ToString(TextBox28.Tag);
            ModuleInit.gTab[494] = Conversions.ToString(TextBox29.Tag);
            ModuleInit.gTab[495] = Conversions.ToString(TextBox30.Tag);
            ModuleInit.gTab[496] = Conversions.ToString(TextBox31.Tag);
            ModuleInit.gTab[497] = Conversions.ToString(TextBox32.Tag);
            ModuleInit.gTab[498] = Conversions.ToString(TextBox33.Tag);
            ModuleInit.gTab[499] = Conversions.ToString(TextBox34.Tag);
            ModuleInit.gTab[500] = Conversions.ToString(TextBox35.Tag);
            ModuleInit.gTab[501] = Conversions.ToString(TextBox36.Tag);
            ModuleInit.gTab[502] = Conversions.ToString(TextBox37.Tag);
            ModuleInit.gTab[503] = Conversions.ToString(TextBox38.Tag);
            ModuleInit.gTab[504] = Conversions.ToString(TextBox39.Tag);
            ModuleInit.gTab[505] = Conversions.ToString(TextBox40.Tag);
            ModuleInit.gTab[506] = Conversions.ToString(TextBox41.Tag);
            ModuleInit.gTab[507] = Conversions.ToString(TextBox42.Tag);
            ModuleInit.gTab[508] = Conversions.ToString(TextBox43.Tag);
            ModuleInit.gTab[509] = Conversions.ToString(TextBox44.Tag);
            ModuleInit.gTab[510] = Conversions.ToString(TextBox45.Tag);
            ModuleInit.gTab[511] = Conversions.ToString(TextBox46.Tag);
            ModuleInit.gTab[512] = Conversions.ToString(TextBox47.Tag);
            ModuleInit.gTab[513] = Conversions.ToString(TextBox48.Tag);
            ModuleInit.gTab[514] = Conversions.ToString(TextBox49.Tag);
            // Worked check: 465 + 50 = 515, so the Tag of TextBox50 sits 200 slots after its Text
            // in slot 315. That fixed distance of 200 holds for every box from 1 to 126.
            ModuleInit.gTab[515] = Conversions.ToString(TextBox50.Tag);
            ModuleInit.gTab[516] = Conversions.ToString(TextBox51.Tag);
            ModuleInit.gTab[517] = Conversions.ToString(TextBox52.Tag);
            ModuleInit.gTab[518] = Conversions.ToString(TextBox53.Tag);
            ModuleInit.gTab[519] = Conversions.ToString(TextBox54.Tag);
            ModuleInit.gTab[520] = Conversions.ToString(TextBox55.Tag);
            ModuleInit.gTab[521] = Conversions.ToString(TextBox56.Tag);
            ModuleInit.gTab[522] = Conversions.ToString(TextBox57.Tag);
            ModuleInit.gTab[523] = Conversions.ToString(TextBox58.Tag);
            ModuleInit.gTab[524] = Conversions.ToString(TextBox59.Tag);
            ModuleInit.gTab[525] = Conversions.ToString(TextBox60.Tag);
            ModuleInit.gTab[526] = Conversions.ToString(TextBox61.Tag);
            ModuleInit.gTab[527] = Conversions.ToString(TextBox62.Tag);
            ModuleInit.gTab[528] = Conversions.ToString(TextBox63.Tag);
            ModuleInit.gTab[529] = Conversions.ToString(TextBox64.Tag);
            ModuleInit.gTab[530] = Conversions.ToString(TextBox65.Tag);
            ModuleInit.gTab[531] = Conversions.ToString(TextBox66.Tag);
            ModuleInit.gTab[532] = Conversions.ToString(TextBox67.Tag);
            ModuleInit.gTab[533] = Conversions.ToString(TextBox68.Tag);
            ModuleInit.gTab[534] = Conversions.ToString(TextBox69.Tag);
            ModuleInit.gTab[535] = Conversions.ToString(TextBox70.Tag);
            ModuleInit.gTab[536] = Conversions.ToString(TextBox71.Tag);
            ModuleInit.gTab[537] = Conversions.ToString(TextBox72.Tag);
            ModuleInit.gTab[538] = Conversions.ToString(TextBox73.Tag);
            ModuleInit.gTab[539] = Conversions.ToString(TextBox74.Tag);
            ModuleInit.gTab[540] = Conversions.ToString(TextBox75.Tag);
            ModuleInit.gTab[541] = Conversions.ToString(TextBox76.Tag);
            ModuleInit.gTab[542] = Conversions.ToString(TextBox77.Tag);
            ModuleInit.gTab[543] = Conversions.ToString(TextBox78.Tag);
            ModuleInit.gTab[544] = Conversions.ToString(TextBox79.Tag);
            ModuleInit.gTab[545] = Conversions.ToString(TextBox80.Tag);
            ModuleInit.gTab[546] = Conversions.ToString(TextBox81.Tag);
            ModuleInit.gTab[547] = Conversions.ToString(TextBox82.Tag);
            ModuleInit.gTab[548] = Conversions.ToString(TextBox83.Tag);
            ModuleInit.gTab[549] = Conversions.ToString(TextBox84.Tag);
            ModuleInit.gTab[550] = Conversions.ToString(TextBox85.Tag);
            ModuleInit.gTab[551] = Conversions.ToString(TextBox86.Tag);
            ModuleInit.gTab[552] = Conversions.ToString(TextBox87.Tag);
            ModuleInit.gTab[553] = Conversions.ToString(TextBox88.Tag);
            ModuleInit.gTab[554] = Conversions.ToString(TextBox89.Tag);
            ModuleInit.gTab[555] = Conversions.ToString(TextBox90.Tag);
            ModuleInit.gTab[556] = Conversions.ToString(TextBox91.Tag);
            ModuleInit.gTab[557] = Conversions.ToString(TextBox92.Tag);
            ModuleInit.gTab[558] = Conversions.ToString(TextBox93.Tag);
            ModuleInit.gTab[559] = Conversions.ToString(TextBox94.Tag);
            ModuleInit.gTab[560] = Conversions.ToString(TextBox95.Tag);
            ModuleInit.gTab[561] = Conversions.ToString(TextBox96.Tag);
            ModuleInit.gTab[562] = Conversions.ToString(TextBox97.Tag);
            ModuleInit.gTab[563] = Conversions.ToString(TextBox98.Tag);
            ModuleInit.gTab[564] = Conversions.ToString(TextBox99.Tag);
            // TextBox100.Tag goes to slot 565 (465 + 100), 200 above the slot 365 used for its
            // Text.
            ModuleInit.gTab[565] = Conversions.ToString(TextBox100.Tag);
            ModuleInit.gTab[566] = Conversions.ToString(TextBox101.Tag);
            ModuleInit.gTab[567] = Conversions.ToString(TextBox102.Tag);
            ModuleInit.gTab[568] = Conversions.ToString(TextBox103.Tag);
            ModuleInit.gTab[569] = Conversions.ToString(TextBox104.Tag);
            ModuleInit.gTab[570] = Conversions.ToString(TextBox105.Tag);
            ModuleInit.gTab[571] = Conversions.ToString(TextBox106.Tag);
            ModuleInit.gTab[572] = Conversions.ToString(TextBox107.Tag);
            ModuleInit.gTab[573] = Conversions.ToString(TextBox108.Tag);
            ModuleInit.gTab[574] = Conversions.ToString(TextBox109.Tag);
            ModuleInit.gTab[575] = Conversions.ToString(TextBox110.Tag);
            ModuleInit.gTab[576] = Conversions.ToString(TextBox111.Tag);
            ModuleInit.gTab[577] = Conversions.ToString(TextBox112.Tag);
            ModuleInit.gTab[578] = Conversions.ToString(TextBox113.Tag);
            ModuleInit.gTab[579] = Conversions.ToString(TextBox114.Tag);
            ModuleInit.gTab[580] = Conversions.ToString(TextBox115.Tag);
            ModuleInit.gTab[581] = Conversions.ToString(TextBox116.Tag);
            ModuleInit.gTab[582] = Conversions.ToString(TextBox117.Tag);
            ModuleInit.gTab[583] = Conversions.ToString(TextBox118.Tag);
            ModuleInit.gTab[584] = Conversions.ToString(TextBox119.Tag);
            ModuleInit.gTab[585] = Conversions.ToString(TextBox120.Tag);
            ModuleInit.gTab[586] = Conversions.ToString(TextBox121.Tag);
            ModuleInit.gTab[587] = Conversions.ToString(TextBox122.Tag);
            ModuleInit.gTab[588] = Conversions.ToString(TextBox123.Tag);
            ModuleInit.gTab[589] = Conversions.ToString(TextBox124.Tag);
            ModuleInit.gTab[590] = Conversions.ToString(TextBox125.Tag);
            // Final write, to slot 591 (465 + 126). This is the highest index the method touches,
            // which sets the 592-element minimum for gTab.
            ModuleInit.gTab[591] = Conversions.ToString(TextBox126.Tag);
        }

        /// <summary>
        /// Event handler, run on the UI thread when it is raised by a Windows Forms timer or
        /// control. It reloads shared data and brings the form up to date on screen. It ignores
        /// both of its arguments, so the same handler can serve any event source. Nothing here
        /// stops or disables a timer, so if it is wired to a repeating timer it runs again on each
        /// tick and repeats the whole reload.
        /// </summary>
        private void MyTimerEvent(object myObject, System.EventArgs myEventArgs)
        {
            // Runs first so that anything it places in ModuleInit's shared state, gTab included,
            // is in place before the form redraws its panel on the next line. It receives whatever
            // path gPthFichCat holds at the moment of the call. Any exception thrown inside it
            // leaves this handler before the panel is redrawn or the form is shown.
            ModuleInit.MetFichDansgTab(ModuleInit.gPthFichCat);
            // Called after the reload and before repainting, so the controls it updates are
            // painted with their new values by the Refresh that follows rather than on a later
            // paint cycle.
            AffichePanelEnregistré();
            // Control.Refresh invalidates the form and its child controls and forces them to
            // repaint at once, instead of waiting for the message loop to handle the paint. This
            // makes the updated values visible immediately, even if more work follows in the same
            // tick.
            Refresh();
            // Form.Show makes the form visible if it was hidden. Calling it again on a form that
            // is already visible leaves it shown. Because it comes last, the form first appears
            // with the freshly loaded values already painted, not with stale ones.
            Show();
        }
        #endregion

    }
}
