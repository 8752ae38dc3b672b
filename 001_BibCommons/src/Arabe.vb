' Supplies the Arabic wording of the program's interface as public string constants: captions,
' field and column labels, confirmation questions and validation messages. The class has no
' methods or state. Every member is a Const, which Visual Basic makes implicitly Shared, so
' callers read them as Arabe.name without an instance. Const values are copied into each other
' assembly that references them when that assembly is compiled, so an edited text reaches those
' callers only after they are rebuilt. Several names share one text, and some values carry leading
' or trailing spaces or a vbCr break that form part of the message.
#Region "Imports"

Imports System

#End Region

''' <summary>
''' Nothing here needs construction. The class keeps Visual Basic's default public constructor, but
''' an instance carries no data because Const members belong to the type.
''' </summary>
Public Class Arabe

#Region "Declaration"

    ''' <summary>
    ''' No value contains a format placeholder such as {0}, so any name, number or date shown
    ''' alongside a message has to be joined to it by the caller.
    ''' </summary>
    Public Const youMustEnterName As String = "لا بد من إدخال اسم لإتمام العملية"
    ''' <summary>
    ''' Holds the same text as numberPlayer further down. The two are separate constants, so editing
    ''' one leaves the other unchanged.
    ''' </summary>
    Public Const numberOfPlayer As String = "عدد اللاعبين"
    ''' <summary>
    ''' The space on each side is part of the value, so joining it between two words gives
    ''' single-spaced text without extra separators.
    ''' </summary>
    Public Const ou As String = " أو "
    ''' <summary>
    ''' The text is a negated plural predicate with no subject, so on its own it reads as the end of
    ''' a longer sentence.
    ''' </summary>
    Public Const elementIsNotSelectInList As String = "غير مختارين في القائمة المخصصة"
    Public Const informationTitle As String = "إعلام"
    Public Const testPeriodIsFinished As String = "يؤسفني إعلامكم أن الفترة التجريبية قد انتهت"

    Public Const validate As String = "موافق"
    Public Const register As String = "تسجيل"
    ''' <summary>
    ''' Same text as register above, so code that compares a displayed caption against these
    ''' constants cannot tell save from register.
    ''' </summary>
    Public Const save As String = "تسجيل"
    ''' <summary>
    ''' Concatenating vbCr, itself a constant, keeps this a valid Const expression and puts a
    ''' carriage return between the two sentences, so the instruction spans two lines.
    ''' </summary>
    Public Const instructionForRegistration As String = "ادخل الرقم الذي أعطيناه إياك" & vbCr & "أو اتصل بنا لنمدك برقمك الشخصي"
    Public Const cancel As String = "إلغاء"

    Public Const userKey As String = "رقم المستعمل"
    Public Const registrationKey As String = "رقم التسجيل"
    Public Const incorrectCurrentUserPassWord As String = "كلمة عبور المستعمل الجاري خاطئة"
    Public Const selectPlayerFirst As String = "اختر لاعبا لإتمام العملية"
    Public Const selectPlayerListToContinue As String = "اختر اولا قائمة للاعبين"

    ''' <summary>
    ''' The leading space is part of the value and shows when the caption follows other text or is
    ''' compared with a trimmed string.
    ''' </summary>
    Public Const registerTitle As String = " التسجيل"
    Public Const description As String = "الوصف"
    Public Const category As String = "الصنف العمري"
    Public Const EFFECTIVE_PRATIQUE_OF_SPORT As String = "بداية ممارسة الرياضة"
    Public Const PHONE_NUMBER As String = "رقم الهاتف"
    Public Const FAX_NUMBER As String = "رقم الفاكس"
    Public Const MOBILE_PHONE_NUMBER As String = "رقم الهاتف الجوال"
    Public Const PERSONNEL_ADRESSE As String = "العنوان الشخصي"
    Public Const ORGANISATION_OF_PLAYER As String = "المؤسسة"
    Public Const TAILLE_OF_PLAYER As String = "القامة"
    Public Const SIZE_PLAYER As String = "قياس"
    Public Const WEIGHT_PLAYER As String = "الوزن"

    Public Const club As String = "النادي"
    Public Const speciality As String = "الاختصاص"
    Public Const subSpeciality As String = "النموذج"
    Public Const find As String = "البحث"
    Public Const print As String = "الطباعة"

    Public Const quit As String = "خروج"
    Public Const addUser As String = "إضافة مستعمل"
    Public Const about As String = "المؤلف"
    Public Const addPlayer As String = "إضافة لاعب"
    Public Const updatePlayer As String = "تغيير المعلومات"
    Public Const deletePlayer As String = "حذف لاعب"
    Public Const advancedOption As String = "اختيارات أخرى"
    Public Const add As String = "إضافة"
    ''' <summary>
    ''' Identical text to updatePlayer, so the same caption can stand for either action.
    ''' </summary>
    Public Const update As String = "تغيير المعلومات"
    Public Const delete As String = "حذف"

    Public Const youWantTOQuit As String = "هل تريد حقا المغادرة ؟؟؟؟"
    Public Const confirmation As String = "تأكيد الطلب"
    Public Const printPicture As String = "طباعة الصورة"

    Public Const applicationIsLanced As String = "البرنامج جاري التشغيل"
    Public Const price As String = "ثمن البطاقة"
    Public Const priceMustBeNumeric As String = "لا بدَ للثمن أن يكون رقميا"

    ''' <summary>
    ''' This and the next message speak of maximum and minimum age, as do the maxYear and minYear
    ''' labels further down, despite the Year in their names.
    ''' </summary>
    Public Const MinAndMaxYearMustHaveAValue As String = "السن الاقصى والادنى لا بد ان يحتويا على ارقام"

    Public Const MaxYearMustBeGreaterThanMinYear As String = "السن الاقصى لا بد ان تكون اكبر من السن الادنى"
    Public Const nameIsUsed As String = "لقد تم استعمال هذا الاسم سابقا"
    Public Const newCategory As String = "صنف جديد"
    Public Const newClub As String = "نادي جديد"
    Public Const operationSuccess As String = "تمت العملية بنجاح"
    ''' <summary>
    ''' The two spaces before the colon are stored as part of the value.
    ''' deleteFirstPlayerOfThisElement below gives the follow-up instruction for the same situation.
    ''' </summary>
    Public Const ElementCantBeRemoved As String = "هناك لاعبون ينتمون الى هذا العنصر  : لا يمكن حذفه"
    Public Const youWantReallyToChangeInformation As String = "هل تريد حقا تغيير المعلومات ؟؟؟"
    Public Const youWantReallyToContinue As String = "هل تريد حقا مواصلة العملية ؟؟؟"
    ''' <summary>
    ''' Unlike the neighbouring questions, this text carries no question marks. interrogationSymbole
    ''' holds a three-mark suffix separately.
    ''' </summary>
    Public Const youWantReallyToDeleteClub As String = "هل تريد حقا حذف النادي"
    ''' <summary>
    ''' Three Arabic question marks (U+061F), not the ASCII question mark, so a search or split on
    ''' '?' will not match them.
    ''' </summary>
    Public Const interrogationSymbole As String = "؟؟؟"
    Public Const newSpeciality As String = "اختصاص جديد"
    Public Const newSubSpeciality As String = "نموذج جديد"

    Public Const cinNumberIsNotValid As String = "رقم بطاقة التعريف ليس صحيحا"
    Public Const enterBirthPlace As String = "ادخل مكان الولادة"
    Public Const enterAdress As String = "ادخل العنوان"
    Public Const enterNationality As String = "ادخل الجنسية او اختر واحدة من القائمة"
    Public Const birthDate As String = "تاريخ الولادة"
    Public Const isNotCorrect As String = "ليس صحيحا"
    ''' <summary>
    ''' The trailing space belongs to the value, as it does in registrationDateIsNotCorrect two
    ''' lines down.
    ''' </summary>
    Public Const birthDateIsNotCorrect As String = "تاريخ الميلاد ليس صحيحا "
    Public Const contractDateSignatureIsNotCorrect As String = "تاريخ امضاء العقد ليس صحيحا"
    Public Const registrationDateIsNotCorrect As String = "تاريخ التسجيل خاطئ "
    ''' <summary>
    ''' The vbCr breaks the message into two lines. The text closes by referring to the allowed age
    ''' limits but contains no numbers, so any range must be appended after it.
    ''' </summary>
    Public Const isNotValidAgeCategory As String = "تاريخ ميلاد هذا الاعب لا يسمح بأن يكون ضمن لاعبي " & vbCr & "هذه النوعية السن المسموح به يجب ان يكون في هذه الحدود"
    Public Const cinNumberIsUsed As String = "رقم بطاقة التعريف استعمل سابقا"
    Public Const selectElementToContinue As String = "اختر عنصرا لاتمام العملية"
    Public Const enterCity As String = "نسيت البلد"
    Public Const enterSportiveYear As String = "نسيت السنة الرياضية"
    Public Const enterCategiry As String = "لا يمكن تخزين لاعب دون نوعية"

    Public Const PASSPORT_VALIDITY_DATE_MUST_BE_SUPERIOR_OF_EMISSION_DATE As String = "تارخ صلوحية جواز السفر يجب ان يكون اكبر من تاريخ الاصدار"
    Public Const PASSPORT_VALIDITY_DATE_MUST_BE_SUPERIOR_OF_CURRENT_DATE As String = "تارخ صلوحية جواز السفر يجب ان يكون اكبر من التاريخ الجاري"
    Public Const ENTER_LOGICAL_BIRTH_DATE As String = "تاريخ الميلاد ليس معقولا"
    Public Const ENTER_VALIDE_WEIGHT As String = "ادخل وزنا معقولا"
    Public Const ENTER_LAST_CLUB As String = "ادخل نادي الموسم السابق"
    Public Const ENTER_VALIDE_START_DATE As String = "تاريخ بداية ممارسة الرياضة ليس صحيحا"
    Public Const ENTER_LOGICAL_START_DATE As String = "تاريخ بداية ممارسة الرياضة لا يجب انيكون اكبر من التارخ الجاري"
    Public Const ENTER_VALIDE_CIN_EMISSION_DATE As String = "تاريخ الاصدار ليس صحيحا"
    Public Const ENTER_LOGICAL_CIN_EMISSION_DATE As String = "تاريخ اصدار بطاقة التعريف لا يجب ان يكون اكبر من التاريخ الجاري"
    Public Const ENTER_LOGICAL_EMISSION_DATE As String = "تاريخ اصدار جواز السفر  لا يجب ان يكون اكبر من التاريخ الجاري"
    Public Const ENTER_VALIDE_PASSPORT_VALIDTY_DATE As String = "تاريخ صلوحية جواز السفر ليس صحيحا"
    ''' <summary>
    ''' Ends with a space that is part of the value.
    ''' </summary>
    Public Const ENTER_LOGICAL_PASSPORT_VALIDTY_DATE As String = "تاريخ صلوحية جواز السفر لا يجب ان يكون اكبر من التاريخ الجاري "
    Public Const ENTER_VALIDE_PASSPORT_EMISSION_DATE As String = "تاريخ اصدار جواز السفر ليس صحيحا"
    Public Const ENTER_VALIDE_PHONE_NUMBER As String = "رقم الهاتف ليس صحيحا"
    Public Const ENTER_VALIDE_MOBILEPHONE_NUMBER As String = "رقم الهاتف الجوال ليس صحيحا"
    Public Const ENTER_VALIDE_FAX_NUMBER As String = "رقم الفاكس ليس صحيحا"

    Public Const enterSpeciality As String = "لا يمكن تخزين لاعب دون اختصاص"
    Public Const enterSubSpeciality As String = "الاختصاص له اختصاصات فرعية فاختر واحدة منها"
    Public Const enterClub As String = "النادي ضروري لتخزين الاعب"
    Public Const registrationDateMustBeLessThanCourantDate As String = "تاريخ التسجيل لا يجب ان يكون اكبر من التاريخ الجاري"
    Public Const contractDateMustBeLessThanCourantDate As String = "تاريخ امضاء العقد لا يجب ان يكون اكبر من التاريخ الجاري"
    Public Const printLicence As String = "طباعة الاجازات"
    Public Const printPlayersList As String = "طباعة قائمة اللاعبين"
    Public Const gridPlayers As String = "شبكة اللاعبين"
    Public Const choiceToPrint As String = "اختيارات الطباعة"


    Public Const RENRERIO As String = "الاتحاد المثالي للألعاب"
    Public Const nameAndSecondName As String = "الاسم واللقب"
    Public Const playerList As String = "قائمة اللاعبين"
    Public Const idPlayer As String = "الرقم"
    ''' <summary>
    ''' Same text as idPlayer, so both give the same column caption.
    ''' </summary>
    Public Const id As String = "الرقم"
    Public Const playerName As String = "الاسم"
    Public Const cin As String = "بطاقة التعريف"
    Public Const SportiveYear As String = "الموسم"
    Public Const year As String = "الموسم الرياضي"
    Public Const sex As String = "الجنس"
    Public Const birthPlace As String = "مكان الولادة"
    Public Const city As String = "المدينة"
    Public Const adress As String = "العنوان"
    Public Const clubOfLastSeason As String = "نادي الموسم السابق"
    ''' <summary>
    ''' This and contractSignatureDate are one-word captions, while DATE_OF_SIGNTAURE_OF_CONTRACT
    ''' holds the full phrase for the contract signing date.
    ''' </summary>
    Public Const registrationDate As String = "التسجيل"
    Public Const contractSignatureDate As String = "العقد"
    Public Const DATE_OF_SIGNTAURE_OF_CONTRACT As String = "تاريخ امضاء العقد"
    Public Const dateAndBirthPlace As String = "تاريخ ومكان الولادة"
    Public Const nationality As String = "الجنسية"
    Public Const FONCTION As String = "الوظيفة"
    Public Const EMISSION_DATE As String = "تاريخ الاصدار"
    Public Const PASSPORT_NUMBER As String = "رقم جواز سفر"
    Public Const VALIDITY As String = "الصلوحية"
    Public Const auxilliaire As String = "الفرعي"
    Public Const selectAll As String = "اختيار شامل"
    Public Const GeneralSecretaireOfVALSARIX As String = "الكاتب العام للجامعة"
    Public Const PRESIDENT_OF_LICENCE As String = "رئيس لجنة الاجازات"
    Public Const selectFirstFindCritria As String = "اختر اولا خصائص البحث"
    Public Const playerChoices As String = "اختيارات حول اللاعبين"
    Public Const addLicenceToPlayer As String = "اضافة اجازة للاعب"
    Public Const playerHaveLicence As String = "تم اسناد اجازة لهذا اللاعب"
    Public Const returnsOfCategory As String = "العائدات"
    Public Const globalReturns As String = "العائدات الجملية"
    Public Const dinar As String = "دينار"
    Public Const deleteFirstPlayerOfThisElement As String = "احذف اولا اللاعبون المنتمون الى العنصر ثم اعد العملية"
    Public Const playerHaventLicence As String = "ليس لهذا اللاعب اجازة هل تريد اضافتها الان؟؟؟"
    ''' <summary>
    ''' This repeats the full text of RENRERIO with a suffix instead of referring to it, so a change
    ''' to one is not carried to the other.
    ''' </summary>
    Public Const demoVersion As String = "الاتحاد المثالي للألعاب( نسخة تجريبية)"
    Public Const licenceNumber As String = "رقم الاجازة"
    Public Const playerwhoseHaveLicence As String = "حاملي الاجازات"
    Public Const dateOfSignatureOfLicence As String = "تاريخ امضاء الاجازة"
    Public Const listOfCategory As String = "قائمة الاصناف العمرية"
    Public Const maxYear As String = "السن الاقصى"
    Public Const minYear As String = "السن الادنى"
    Public Const priceOfLicence As String = "ثمن الاجازة"
    Public Const numberPlayer As String = "عدد اللاعبين"
    ''' <summary>
    ''' Same text as returnsOfCategory above.
    ''' </summary>
    Public Const returnsOfLicenceCategory As String = "العائدات"
    Public Const youDontHaveRightToContinue As String = "حقوقك لا تسمح باتمام العملية"
    Public Const numberingOfPlayers As String = "ترقيم اللاعبين"
    ''' <summary>
    ''' Same text as choiceToPrint above. Editing one does not change the other.
    ''' </summary>
    Public Const choiceOfPrinting As String = "اختيارات الطباعة"
    ''' <summary>
    ''' The leading space is part of the value.
    ''' </summary>
    Public Const PRINT_SIGNALITIC_FICHE As String = " جذاذة العلومات"

    Public Const FEDERATIONSIGLE As String = "شعار الجامعة"
    Public Const LICENCE_FOOTER As String = "الصورة العلوية"
    Public Const PRESEIDENT_LICENCE_NAME As String = "اسم رئيس اللجنة"
    Public Const PRINTING_DATE As String = "تاريخ الطباعة"
    Public Const PRESEIDENT_SIGNATURE_PICTURE As String = "صورة الامضاء"
    ''' <summary>
    ''' The text ends with the preposition that introduces a date and holds no date itself, so the
    ''' date has to be appended.
    ''' </summary>
    Public Const TUNIS_LE As String = "تونس في"
    Public Const BACKGROUND_PICTURE As String = "الصورة الخلفية"
    Public Const ENTER_WANTED_DATE As String = "ادخل التارخ الذي تريده"

    Public Const ASK_DATE_BEFORE_PRINTING_LICENCE As String = "اطلب التاريخ قبل طباعة الاجازة"
    ''' <summary>
    ''' Worded differently from printPicture, so the two captions do not display the same text.
    ''' </summary>
    Public Const PRINT_PICTURE As String = "قم بطباعةالصورة"

    Public Const PLAYERS As String = "اللاعبون"


    Public Const ENTER_VALIDE_POINTURE As String = "رقم الحذاء ليس صحيحا"
    Public Const ENTER_LOGICAL_POINTURE As String = "رقم الحذاءغير معقول"
    Public Const ENTER_VALIDE_NUMBER As String = "الرقم الذي ادخلته ليس صحيحا"
    Public Const ENTER_DATE_SUPERIOR_THAN_CURRENT_DATE As String = "التاريخ الذي ادخلته يجب ان يكون اكبر من التاريخ الجاري"
    ''' <summary>
    ''' This and the next two texts name the national-team players, the teams' players and all
    ''' players.
    ''' </summary>
    Public Const NATIONAL_PLAYER As String = "لاعبي الفريق الوطني"
    ''' <summary>
    ''' The trailing space is part of the value.
    ''' </summary>
    Public Const NOT_NATIONAL_PLAYER As String = "لاعبي الفرق "
    Public Const ALL_PLAYER As String = "جميع اللاعبين"


#End Region


End Class
