-- داده های آغازین: یک مدیر، یک شرکت، یک دفتر، یک مرکز، تنظیمات چاپ و واحدها، منوی برنامه،
-- کدینگ پیش فرض الگوی سال مالی و پایگاه سال مالی 1403 دفتر 1 که از الگو ساخته می شود.
USE FentedorMain
GO

-- ==================== شرکت، دفتر، مرکز ====================
INSERT INTO SysCompany (C_ID, C_Name) VALUES (1, N'شرکت نمونه')
INSERT INTO SysDaftar (D_ID, D_Name) VALUES (1, N'دفتر اصلی')
INSERT INTO Markaz (Z_Code, Z_Name, Z_Flag) VALUES (1, N'مرکز اصلی', 1)
GO

-- ==================== ارزها و بانک ها ====================
INSERT INTO Arz (A_Code, A_Name, A_Symbol) VALUES (1, N'دلار', N'$')
INSERT INTO Arz (A_Code, A_Name, A_Symbol) VALUES (2, N'یورو', N'€')
INSERT INTO Bank (BA_Code, BA_Name) VALUES (1, N'بانک ملی')
INSERT INTO Bank (BA_Code, BA_Name) VALUES (2, N'بانک ملت')
INSERT INTO Bank (BA_Code, BA_Name) VALUES (3, N'بانک صادرات')
INSERT INTO Bank (BA_Code, BA_Name) VALUES (4, N'بانک تجارت')
INSERT INTO Bank (BA_Code, BA_Name) VALUES (5, N'بانک سپه')
GO

-- ==================== تنظیمات ====================
-- یک ردیف برای هر بخش (PM_Kind 0 حسابداری، 1 انبار، 2 نقد و بانک، 3 حقوق) و هر نوع کاربر (0 تا 3).
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (0, 0, N'حسابداری')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (0, 1, N'حسابداری')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (0, 2, N'حسابداری')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (0, 3, N'حسابداری')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (1, 0, N'انبار')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (1, 1, N'انبار')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (1, 2, N'انبار')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (1, 3, N'انبار')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (2, 0, N'نقد و بانک')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (2, 1, N'نقد و بانک')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (2, 2, N'نقد و بانک')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (2, 3, N'نقد و بانک')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (3, 0, N'حقوق و دستمزد')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (3, 1, N'حقوق و دستمزد')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (3, 2, N'حقوق و دستمزد')
INSERT INTO Prn_Msg (PM_Kind, PM_UserKind, PM_Name) VALUES (3, 3, N'حقوق و دستمزد')
INSERT INTO SharhExport (tbl) VALUES (N'D')
INSERT INTO KindVahed (K_Vahed, K_RGHM, K_Float, K_Auto) VALUES (1, 0, 0, 1)
GO

-- ==================== منو ====================
-- یک سرشاخه برای هر بخش و یک برگ برای هر کار (شماره برگ = شماره کار در jobs.md).
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1, 0, N'انبار', NULL, N'Title', N'part001')
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (2, 0, N'نقد و بانک', NULL, N'Title', N'part002')
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (3, 0, N'حقوق و دستمزد', NULL, N'Title', N'part003')
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (4, 0, N'ارزی', NULL, N'Title', N'part004')
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (5, 0, N'گزارشات مدیریتی', NULL, N'Title', N'part005')
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (6, 0, N'میدان بار', NULL, N'Title', N'TelveVik')
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (12, 0, N'امکانات', NULL, N'Title', N'part012')
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (101, 1, N'معرفي كالا', N'strKala', N'Input', N'part001')  -- J101
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (102, 1, N'معرفي اشخاص', N'strMoshtaris', N'Input', N'part001')  -- J102
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (103, 1, N'معرفي انبار', N'strAnbar', N'Input', N'part001')  -- J103
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (104, 1, N'معرفی گروه كالا', N'strParamtrVorodi(frmName.GrpKala)', N'Input', N'part001')  -- J104
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (105, 1, N'معرفی گروه اشخاص', N'strParamtrVorodi(frmName.GrpMoshtari)', N'Input', N'part001')  -- J105
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (106, 1, N'معرفی واحد سنجش', N'strParamtrVorodi(frmName.Vahed)', N'Input', N'part001')  -- J106
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (107, 1, N'معرفی منطقه', N'strParamtrVorodi(frmName.Mantagh)', N'Input', N'part001')  -- J107
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (108, 1, N'معرفی تشابه كالا', N'strTshKala', N'Input', N'part001')  -- J108
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (109, 1, N'معرفي كسورات و اضافات فاكتور', N'strKAFactor', N'Input', N'part001')  -- J109
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (110, 1, N'تعيين موجودي کالا', N'strMojodi', N'Input', N'part001')  -- J110
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (111, 1, N'آنالیز کالاهای تولیدی', N'strAnalizTolid', N'Input', N'part001')  -- J111
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (112, 1, N'درخواست سفارش', N'strSefaresh', N'Input', N'part001')  -- J112
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (113, 1, N'ثبت سفارشات', N'strSabtSefaresh', N'Input', N'part001')  -- J113
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (114, 1, N'ثبت انبار گرداني', N'strListAnbarGardani(frmName.None)', N'Input', N'part001')  -- J114
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (115, 1, N'موجودی کالا', N'strListAnbarGardani(frmName.Mojodi)', N'Report', N'part001')  -- J115
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (116, 1, N'عملیات محاسبه موجودی پایان دوره انبار', N'dlgStrCalcMojEnd', N'Operation', N'part001')  -- J116
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (117, 1, N'انتقال موجودی انبار', N'strMoveMojodi', N'Operation', N'part001')  -- J117
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (118, 1, N'سفارش کالا', N'rptfrmAccSQR', N'Report', N'part001')  -- J118
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (119, 1, N'گزارش آمار فروش', N'rptfrmStrAmarForoosh', N'Report', N'part001')  -- J119
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (120, 1, N'آمار خريد كالا', N'rptfrmStrAmarKharid', N'Report', N'part001')  -- J120
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (121, 1, N'گزارش آمار تفکیکی کالاها (ریالی)', N'rptfrmStrAmarKalaPrsn(frmname.frmStrTKala)', N'Report', N'part001')  -- J121
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (122, 1, N'گزارش آمار تفکیکی کالاها (ارزی)', N'rptfrmStrAmarKalaPrsn(frmname.frmArzTKala)', N'Report', N'part001')  -- J122
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (123, 1, N'گزارش آمار اسناد', N'rptfrmStrAmarSanads', N'Report', N'part001')  -- J123
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (124, 1, N'گزارش آمار تولید کالا', N'rptfrmStrAmarTolidMasraf(frmName.AmarTolid)', N'Report', N'part001')  -- J124
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (125, 1, N'گزارش آمار مصرف کالا', N'rptfrmStrAmarTolidMasraf(frmName.AmarMasraf)', N'Report', N'part001')  -- J125
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (126, 1, N'ليست اسناد انبار (کلی)', N'rptfrmStrAnbar', N'Report', N'part001')  -- J126
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (127, 1, N'ليست اسناد انبار (جزئی)', N'rptfrmStrAnbar', N'Report', N'part001')  -- J127
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (128, 1, N'گزارش مغایرت انبارگردانی', N'rptfrmStrAnbarGardani', N'Report', N'part001')  -- J128
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (129, 1, N'ليست انبار گرداني', N'rptfrmStrAnbarList', N'Report', N'part001')  -- J129
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (130, 1, N'صورت ریز اقلام اسناد انبار', N'rptfrmStrAsnadAnbar', N'Report', N'part001')  -- J130
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (131, 1, N'مقایسه خرید و فروش کالا', N'rptfrmStrCompVS', N'Report', N'part001')  -- J131
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (132, 1, N'گزارش پيش بينی فروش', N'rptfrmStrFMonth(RptName.RptFmonth)', N'Report', N'part001')  -- J132
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (133, 1, N'گزارش مقایسه خرید و سفارشات', N'rptfrmStrFMonth(RptName.RptKhSMonth)', N'Report', N'part001')  -- J133
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (134, 1, N'گزارش فصلی', N'rptfrmStrFasli', N'Report', N'part001')  -- J134
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (135, 1, N'گزارش خرید و فروش', N'rptfrmStrForosh', N'Report', N'part001')  -- J135
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (136, 1, N'گزارش کالاهای حق العمل کاری', N'rptfrmStrHagholamalKar', N'Report', N'part001')  -- J136
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (137, 1, N'گزارش حق العمل کاری شخص خاص', N'rptfrmStrKardeXprsn', N'Report', N'part001')  -- J137
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (138, 1, N'گزارش خاص كالا', N'rptfrmStrKhasKala', N'Report', N'part001')  -- J138
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (139, 1, N'ليست وارده كالا', N'rptfrmStrVarede', N'Report', N'part001')  -- J139
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (140, 1, N'ليست صادره كالا', N'rptfrmStrSadere', N'Report', N'part001')  -- J140
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (141, 1, N'گزارش میزان فروش', N'rptfrmStrMIS(RptName.RptMizanForosh)', N'Report', N'part001')  -- J141
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (142, 1, N'گزارش مدیریت حساب اشخاص', N'rptfrmStrMIS(RptName.RptMISHsbPrsn)', N'Report', N'part001')  -- J142
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (143, 1, N'گزارش پیش بینی مدیریت فروش', N'rptfrmStrMIS(RptName.RptMISForosh)', N'Report', N'part001')  -- J143
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (144, 1, N'وضعیت خرید و فروش کالا', N'rptfrmStrMIS(RptName.RptKharidForosh)', N'Report', N'part001')  -- J144
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (145, 1, N'گزارش سود کالا', N'rptfrmStrMIS(RptName.RptSodKala)', N'Report', N'part001')  -- J145
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (146, 1, N'گزارش مقایسه فروش', N'rptfrmStrMIS(RptName.RptDiffForsoh)', N'Report', N'part001')  -- J146
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (147, 1, N'گزارش سفارشات کالا', N'rptfrmStrMIS(RptName.RptSefareshKala)', N'Report', N'part001')  -- J147
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (148, 1, N'گزارش سفارشات ماهیانه', N'rptfrmStrMIS(RptName.RptSefareshMonth)', N'Report', N'part001')  -- J148
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (149, 1, N'مقایسه خرید/فروش و پیش بینی فروش', N'rptfrmStrMIS(RptName.RptDiffKhridFrshPishbini)', N'Report', N'part001')  -- J149
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (150, 1, N'گزارش خريد ماهانه', N'rptfrmStrMIS(RptName.RptKhMonth)', N'Report', N'part001')  -- J150
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (151, 1, N'گزارش فروش ماهانه', N'rptfrmStrMIS(RptName.RptFMonth)', N'Report', N'part001')  -- J151
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (152, 1, N'وضعیت فروش اشخاص', N'rptfrmStrMISForoshPrsn(RptName.RptForoshPrsn)', N'Report', N'part001')  -- J152
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (153, 1, N'گزارش بر اساس منطقه', N'rptfrmStrMantagh', N'Report', N'part001')  -- J153
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (154, 1, N'ليست موجودي اوليه كالا', N'rptfrmStrMojFirst', N'Report', N'part001')  -- J154
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (155, 1, N'گزارش موجودی كالا', N'rptfrmStrMojodi', N'Report', N'part001')  -- J155
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (156, 1, N'گزارش گردش كالا', N'rptfrmStrPeriod', N'Report', N'part001')  -- J156
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (157, 1, N'گزارش پورسانت', N'rptfrmStrPorsant', N'Report', N'part001')  -- J157
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (158, 1, N'گزارش كالاهای راكد(فروش نشده)', N'rptfrmStrRakedKala', N'Report', N'part001')  -- J158
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (159, 1, N'گزارش سود فاکتور فروش', N'rptfrmStrSoodFactor', N'Report', N'part001')  -- J159
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (160, 1, N'گزارش سود و زيان حاصل از خريد و فروش كالا', N'rptfrmStrSoodoZian', N'Report', N'part001')  -- J160
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (161, 1, N'گزارش كالاهای زیر نقطه سفارش', N'rptfrmStrUnderSefaresh', N'Report', N'part001')  -- J161
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (162, 1, N'گزارش وارده/صادره کالا', N'rptfrmStrVaredeSadere', N'Report', N'part001')  -- J162
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (201, 2, N'تعیین وضعیت چک و جستجو', N'cbnCheckStatus', N'Operation', N'part002')  -- J201
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (202, 2, N'ورود اطلاعات دفترچه قسط', N'cbnGhest', N'Input', N'part002')  -- J202
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (203, 2, N'نمایش اقساط', N'cbnGhestShow', N'Report', N'part002')  -- J203
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (204, 2, N'گزارش سریال چک', N'rptfrmSerialCheck', N'Report', N'part002')  -- J204
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (301, 3, N'مشخصات پرسنلی', N'empPersonly(tpName.Personl)', N'Input', N'part003')  -- J301
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (302, 3, N'افراد تحت تکفل', N'empPersonly(tpName.Takfol)', N'Input', N'part003')  -- J302
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (303, 3, N'ثبت مرخصی', N'empPersonly(tpName.Morkhsi)', N'Input', N'part003')  -- J303
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (304, 3, N'ثبت مأموریت', N'empPersonly(tpName.Mamoriat)', N'Input', N'part003')  -- J304
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (305, 3, N'اطلاعات تحصیلی', N'empPersonly(tpName.Tahsil)', N'Input', N'part003')  -- J305
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (306, 3, N'دوره های آموزشی', N'empPersonly(tpName.Amozesh)', N'Input', N'part003')  -- J306
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (307, 3, N'لوازم کار و لباس', N'empPersonly(tpName.Lbaskar)', N'Input', N'part003')  -- J307
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (308, 3, N'معرفی پست سازمانی', N'empParamtr(frmName.Post)', N'Input', N'part003')  -- J308
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (309, 3, N'معرفی نوع مرخصی', N'empParamtr(frmName.Morkhsi)', N'Input', N'part003')  -- J309
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (310, 3, N'معرفی مأموریت', N'empParamtr(frmName.Mamoriat)', N'Input', N'part003')  -- J310
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (311, 3, N'معرفی تخصص', N'empParamtr(frmName.Takhasos)', N'Input', N'part003')  -- J311
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (312, 3, N'معرفی وام', N'empParamtr(frmName.Vam)', N'Input', N'part003')  -- J312
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (313, 3, N'معرفی مدرک', N'empParamtr(frmName.Mardak)', N'Input', N'part003')  -- J313
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (314, 3, N'معرفی مهارت', N'empParamtr(frmName.Maharat)', N'Input', N'part003')  -- J314
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (315, 3, N'معرفی شعبه بانکی', N'empParamtr(frmName.Bank)', N'Input', N'part003')  -- J315
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (316, 3, N'معرفی واحد', N'empParamtr(frmName.Vahed)', N'Input', N'part003')  -- J316
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (317, 3, N'معرفی مرکز', N'empParamtr(frmName.Markz)', N'Input', N'part003')  -- J317
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (318, 3, N'معرفی نوع استخدام', N'empParamtr(frmName.Estekhdam)', N'Input', N'part003')  -- J318
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (319, 3, N'معرفی لوازم کار و لباس', N'empParamtr(frmName.KindLbaskar)', N'Input', N'part003')  -- J319
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (320, 3, N'معرفی معوقه پرسنل', N'empParamtr(frmName.Moavaghe)', N'Input', N'part003')  -- J320
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (321, 3, N'پرسنل منفصل شده', N'empParamtr(frmName.Enfsal)', N'Operation', N'part003')  -- J321
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (322, 3, N'حکم کارگزینی', N'empHokm', N'Input', N'part003')  -- J322
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (323, 3, N'ثبت کارکرد روزانه پرسنل', N'empKarkrd2', N'Input', N'part003')  -- J323
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (324, 3, N'وام پرسنل', N'empVamPerson', N'Input', N'part003')  -- J324
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (325, 3, N'انتقال اطلاعات به ماه بعد', N'dlgHghMonth(frmName.ActiveMonth)', N'Operation', N'part003')  -- J325
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (326, 3, N'تعیین ماه اجرای حقوق', N'dlgHghMonth(frmName.InMonth)', N'Operation', N'part003')  -- J326
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (327, 3, N'اجرای حقوق', N'dlgSetPaymentFiles', N'Operation', N'part003')  -- J327
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (328, 3, N'صورت حقوق و دستمزد و مزایای کارکنان (جزئی)', N'rptEmpMazaya(frmName.none)', N'Report', N'part003')  -- J328
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (329, 3, N'صورت حقوق و دستمزد و مزایای کارکنان (کلی)', N'rptEmpMazaya(frmName.Kol)', N'Report', N'part003')  -- J329
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (330, 3, N'صورت وضعیت حقوق', N'rptEmpMazaya(frmName.Status)', N'Report', N'part003')  -- J330
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (331, 3, N'فیلد حقوق', N'empHghParamt(frmName.Filed)', N'Input', N'part003')  -- J331
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (332, 3, N'کارکرد ماهانه', N'empHghParamt(frmName.Karkrd)', N'Input', N'part003')  -- J332
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (333, 3, N'مالیات', N'empHghParamt(frmName.Maliyat)', N'Input', N'part003')  -- J333
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (334, 3, N'مزایا', N'empHghParamt(frmName.Mazaya)', N'Input', N'part003')  -- J334
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (401, 4, N'صورت حساب ارزی تکمیلی شخص', N'CurrencyPersonReportForm', N'Report', N'part004')  -- J401
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (402, 4, N'گزارش ارزی حساب اشخاص', N'rptfrmArzHsbTafPrsn', N'Report', N'part004')  -- J402
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (403, 4, N'گردش حساب', N'rptfrmArzHesabHa', N'Report', N'part004')  -- J403
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (501, 5, N'نمودار میزان گردش گروه ها', N'misAccChart(frmName.GrpHsab)', N'Report', N'part005')  -- J501
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (502, 5, N'نمودار میزان گردش حسابها', N'misAccChart(frmName.Hsab)', N'Report', N'part005')  -- J502
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (503, 5, N'مقایسه خرید و فروش گروه کالا', N'misAccChart(frmName.GrpKala)', N'Report', N'part005')  -- J503
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (504, 5, N'مقایسه خرید و فروش کالا', N'misAccChart(frmName.ForoshKala)', N'Report', N'part005')  -- J504
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (505, 5, N'مقایسه فروش و پیش بینی', N'misAccChart(frmName.ForoshPishbini)', N'Report', N'part005')  -- J505
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (506, 5, N'نمودار مقایسه اسناد دریافتی و پرداختی', N'misChartDiffDate(frmName.DaryaftPardakht)', N'Report', N'part005')  -- J506
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (507, 5, N'نمودار مقایسه خرید و فروش ماهیانه', N'misChartDiffDate(frmName.KharidForosh)', N'Report', N'part005')  -- J507
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (508, 5, N'گزارش گردش چکها', N'misCheck', N'Report', N'part005')  -- J508
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (509, 5, N'گزارش عملکرد روزانه', N'misDay', N'Report', N'part005')  -- J509
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (510, 5, N'آمار خرید و فروش', N'misKalaFOC', N'Report', N'part005')  -- J510
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (511, 5, N'گزارش موجودی تشابهات کالا', N'misKalaTsh', N'Report', N'part005')  -- J511
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (512, 5, N'گزارش مدیریت چکها', N'misManageCheck', N'Report', N'part005')  -- J512
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (513, 5, N'گزارش موجودی کالا در انبارها', N'misMojodiKala', N'Report', N'part005')  -- J513
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (514, 5, N'گزارش سیستم', N'misReminder', N'Report', N'part005')  -- J514
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (515, 5, N'گزارش سود و زیان لحظه ای', N'misRptSodZianOnTime', N'Report', N'part005')  -- J515
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (516, 5, N'لیست وضعیت و تعداد چکها', N'rptfrmAccCheckHsb', N'Report', N'part005')  -- J516
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (601, 6, N'بارنامه', N'barInputOutput(Type.New)', N'Input', N'TelveVik')  -- J601
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (602, 6, N'گزارش ورود بار', N'barRptIO(frmName.rptInput)', N'Report', N'TelveVik')  -- J602
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (603, 6, N'گزارش خروجی بار', N'barRptIO(frmName.rptOutput)', N'Report', N'TelveVik')  -- J603
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1201, 12, N'انتخاب سال مالی', N'sysChoseYear', N'Operation', N'part012')  -- J1201
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1202, 12, N'تهیه نسخه پشتیبان', N'sysBackup', N'Operation', N'part012')  -- J1202
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1203, 12, N'بازیابی اطلاعات', N'sysRestore', N'Operation', N'part012')  -- J1203
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1204, 12, N'تعيين رمز و حق دسترسی', N'sysUserAccess', N'Input', N'part012')  -- J1204
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1205, 12, N'بررسي عملكرد كاربران', N'sysUserAction', N'Report', N'part012')  -- J1205
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1206, 12, N'گزینه ها', N'sysOptions', N'Input', N'part012')  -- J1206
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1207, 12, N'دفترچه تلفن', N'sysPhoneBook', N'Input', N'part012')  -- J1207
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1208, 12, N'پرينت چك', N'sysPrintCheck', N'Operation', N'part012')  -- J1208
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1209, 12, N'تنظیم مناسبت ها', N'sysSetCalendar', N'Input', N'part012')  -- J1209
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1210, 12, N'ایجاد پیغام', N'sysMakeMessage', N'Input', N'part012')  -- J1210
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1211, 12, N'انتقال چک های دریافتي', N'sysMoveTo(FormName.MoveCheckD)', N'Operation', N'part012')  -- J1211
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1212, 12, N'انتقال چک های پرداختي', N'sysMoveTo(FormName.MoveCheckP)', N'Operation', N'part012')  -- J1212
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1213, 12, N'انتقال اقساط سررسید نشده', N'sysMoveTo(FormName.Ghest)', N'Operation', N'part012')  -- J1213
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1214, 12, N'انتقال اسناد بین دفاتر مالی', N'sysMoveTo(FormName.MoveSanads)', N'Operation', N'part012')  -- J1214
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1215, 12, N'عملیات جابجائی کدینگ حساب', N'sysMoveCoding(frmName.Hsab)', N'Operation', N'part012')  -- J1215
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1216, 12, N'عملیات جابجائی کدینگ کالا', N'sysMoveCoding(frmName.Kala)', N'Operation', N'part012')  -- J1216
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1217, 12, N'عملیات جابجائی کدینگ مشتری', N'sysMoveCoding(frmName.Moshtari)', N'Operation', N'part012')  -- J1217
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1218, 12, N'رأس گیری', N'sysRaas', N'Operation', N'part012')  -- J1218
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1219, 12, N'جستجو در اسناد', N'sysSearchInSanads', N'Report', N'part012')  -- J1219
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1220, 12, N'بررسی توالی اسناد', N'sysInSanads(frmName.InSanads)', N'Report', N'part012')  -- J1220
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1221, 12, N'اسناد بدون سند حسابداری', N'sysInSanads(frmName.HaveNotSanad)', N'Report', N'part012')  -- J1221
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1222, 12, N'مغایرت گیری', N'sysInSanads(frmName.Moghayerat)', N'Report', N'part012')  -- J1222
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1223, 12, N'پاک کردن اطلاعات', N'sysDel', N'Operation', N'part012')  -- J1223
INSERT INTO SystemObjects (ObjectID, Ref, txt, Object_Name, Object_Type, SystemName) VALUES (1224, 12, N'دربارۀ...', N'sysAbout', N'Report', N'part012')  -- J1224
GO

-- ==================== مدیر ====================
-- نام کاربری admin و رمز 1: U_Ramz = Functions.Encrypt("1") = '006A'.
-- مدیر ارشد (U_Kind 2) با همه حق ها و دسترسی به همه برگ های منو (U_HGD).
INSERT INTO [User] (U_Name, U_Ramz, U_Kind, U_Add, U_Dele, U_Esla, U_List, U_Add_DB, U_Del_DB, U_TimeF, U_TimeE, U_DateL, U_HGD, U_Active)
    VALUES (N'admin', N'006A', 2, 1, 1, 1, 1, 1, 1, N'00:00', N'23:59', N'____/__/__',
    N'1 2 3 4 5 6 12 101 102 103 104 105 106 107 108 109 110 111 112 113 114 115 116 117 118 119 120 121 122 123 124 125 126 127 128 129 130 131 132 133 134 135 136 137 138 139 140 141 142 143 144 145 146 147 148 149 150 151 152 153 154 155 156 157 158 159 160 161 162 201 202 203 204 301 302 303 304 305 306 307 308 309 310 311 312 313 314 315 316 317 318 319 320 321 322 323 324 325 326 327 328 329 330 331 332 333 334 401 402 403 501 502 503 504 505 506 507 508 509 510 511 512 513 514 515 516 601 602 603 1201 1202 1203 1204 1205 1206 1207 1208 1209 1210 1211 1212 1213 1214 1215 1216 1217 1218 1219 1220 1221 1222 1223 1224', 1)
INSERT INTO UserCompany (U_No, C_ID) SELECT U_No, 1 FROM [User] WHERE U_Name = N'admin'
GO

-- ==================== کدینگ پیش فرض الگوی سال مالی ====================
-- سال مالی تازه این کدینگ را دارد، مگر آنکه کاربر در ایجاد سال «کدینگ پیش فرض» را بردارد.
USE FentedorACC
GO
INSERT INTO Goroh (GH_Code, GH_Name, GH_Kind) VALUES (1, N'دارایی های جاری', 1)
INSERT INTO Goroh (GH_Code, GH_Name, GH_Kind) VALUES (2, N'دارایی های غیر جاری', 1)
INSERT INTO Goroh (GH_Code, GH_Name, GH_Kind) VALUES (3, N'بدهی های جاری', 2)
INSERT INTO Goroh (GH_Code, GH_Name, GH_Kind) VALUES (4, N'بدهی های غیر جاری', 2)
INSERT INTO Goroh (GH_Code, GH_Name, GH_Kind) VALUES (5, N'حقوق صاحبان سرمایه', 2)
INSERT INTO Goroh (GH_Code, GH_Name, GH_Kind) VALUES (6, N'درآمدها', 3)
INSERT INTO Goroh (GH_Code, GH_Name, GH_Kind) VALUES (7, N'بهای تمام شده و هزینه ها', 4)
GO
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('10', N'صندوق', 1, 1, 1, '10', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('1001', N'صندوق مرکزی', 1, 1, 0, '10', '1001', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('11', N'بانک ها', 1, 2, 1, '11', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('1101', N'حساب جاری بانک', 1, 2, 0, '11', '1101', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('12', N'اسناد دریافتنی', 1, 0, 1, '12', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('1201', N'اسناد دریافتنی تجاری', 1, 0, 0, '12', '1201', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('1202', N'اسناد در جریان وصول', 1, 0, 0, '12', '1202', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('13', N'حساب های دریافتنی', 1, 10, 1, '13', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('1301', N'بدهکاران تجاری', 1, 10, 0, '13', '1301', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('14', N'موجودی کالا', 1, 0, 1, '14', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('1401', N'موجودی کالا', 1, 0, 0, '14', '1401', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('20', N'دارایی های ثابت', 2, 0, 1, '20', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('2001', N'اثاثه و منصوبات', 2, 0, 0, '20', '2001', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('30', N'حساب های پرداختنی', 3, 10, 1, '30', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('3001', N'بستانکاران تجاری', 3, 10, 0, '30', '3001', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('31', N'اسناد پرداختنی', 3, 0, 1, '31', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('3101', N'اسناد پرداختنی تجاری', 3, 0, 0, '31', '3101', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('32', N'مالیات و عوارض', 3, 0, 1, '32', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('3201', N'مالیات بر ارزش افزوده', 3, 0, 0, '32', '3201', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('3202', N'عوارض', 3, 0, 0, '32', '3202', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('50', N'سرمایه', 5, 0, 1, '50', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('5001', N'سرمایه', 5, 0, 0, '50', '5001', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('60', N'فروش', 6, 0, 1, '60', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('6001', N'فروش کالا', 6, 0, 0, '60', '6001', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('6002', N'برگشت از فروش', 6, 0, 0, '60', '6002', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('6003', N'تخفیفات فروش', 6, 0, 0, '60', '6003', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('70', N'خرید و بهای تمام شده', 7, 0, 1, '70', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('7001', N'خرید کالا', 7, 0, 0, '70', '7001', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('7002', N'برگشت از خرید', 7, 0, 0, '70', '7002', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('7003', N'تخفیفات خرید', 7, 0, 0, '70', '7003', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('7004', N'بهای تمام شده کالای فروش رفته', 7, 0, 0, '70', '7004', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('80', N'هزینه ها', 7, 0, 1, '80', NULL, NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('8001', N'هزینه حقوق و دستمزد', 7, 0, 0, '80', '8001', NULL, 0)
INSERT INTO Onvan (O_Acc, O_Name, O_Goroh, O_Kind, O_Sub, O_Kol, O_Moein, O_Tfzili, O_InUsed) VALUES ('8002', N'هزینه های عمومی', 7, 0, 0, '80', '8002', NULL, 0)
GO

-- ==================== سال مالی 1403 ====================
USE FentedorMain
GO
INSERT INTO SysYear (Y_Year, Y_Daftar, Y_Company, Y_DateF, Y_DateE, Y_DBName, Y_Flag, Y_Maliat, Y_Avarez)
    VALUES (1403, 1, 1, '1403/01/01', '1403/12/29', N'FentedorACC14031', 0, 6, 3)
GO
EXEC sys_CreateDB N'FentedorACC14031'
GO

-- ==================== ماه جاری حقوق ====================
-- ماه حقوق سال مالی 1403: ماه صفر (ماه ها از صفر)، ماه فعال و ماه اجرای حقوق، چنانکه بستن ماه (emp_ExportDataMon) می نویسد.
USE FentedorEMP
GO
INSERT INTO MonthHgh ([Year], [Month], Active, InMonth) VALUES (1403, 0, 1, 1)
GO
