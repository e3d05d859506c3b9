Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel


Partial Public Class BExIcons
 
    '**********************************************************************************************
    ' icon images
    '----------------------------------------------------------------------------------------------
        Private Shared smICON_DUMMY              As Integer = -1
        ''' <summary>
        ''' Every position in this class starts at -1, and a real image-list entry never has that
        ''' value because valid positions run from 0 to Count - 1. Indexing an ImageList's Images
        ''' with -1 throws ArgumentOutOfRangeException, so a caller has to test a field for -1
        ''' before using it to fetch an image. The fields are Shared, so one value holds for the
        ''' whole application domain and every instance reads the same position. Being Private, they
        ''' can be read and written only from code inside this class, including its other Partial
        ''' parts.
        ''' </summary>
        Private Shared smICON_CHECKED            As Integer = -1
        ''' <summary>
        ''' An explicit = -1 is given to every field because an Integer field with no initializer
        ''' starts at 0, and 0 is the first valid image position. A field left at 0 would quietly
        ''' show whatever image sits first in the list and could not be told apart from an assigned
        ''' one, so dropping an initializer changes behaviour even though the code still compiles.
        ''' </summary>
        Private Shared smICON_INCOMPLETE         As Integer = -1
        ''' <summary>
        ''' These fields are Shared but neither Const nor ReadOnly, so code in the class can
        ''' overwrite them at any time. A Const could never be reassigned, and a ReadOnly Shared
        ''' field could be set only by its initializer or a Shared constructor. Either change would
        ''' block filling in positions once the images are loaded.
        ''' </summary>
        Private Shared smICON_FAILURE            As Integer = -1
        ''' <summary>
        ''' Each field is Integer and the file runs with Option Strict Off, so a Long or Double
        ''' assigned to one of these fields is narrowed implicitly at run time. A value above
        ''' 2147483647 throws OverflowException. A fractional value is rounded to the nearest even
        ''' whole number, so 2.5 becomes 2 and 3.5 becomes 4.
        ''' </summary>
        Private Shared smICON_POSITIVE           As Integer = -1
        ''' <summary>
        ''' The initializers run once, during the class's type initialization, which the runtime
        ''' completes before any of these fields can be read. No code therefore sees one of them
        ''' before it holds -1, and because every initializer is the same constant, the order in
        ''' which they run never changes a result.
        ''' </summary>
        Private Shared smICON_NEGATIVE           As Integer = -1
        ''' <summary>
        ''' smICON_LOCKED and smICON_UNLOCKED are independent. Code that shows a lock state has to
        ''' pick the field that matches that state. Nothing keeps the two consistent, so one can
        ''' hold a position while the other is still -1.
        ''' </summary>
        Private Shared smICON_LOCKED             As Integer = -1
        Private Shared smICON_UNLOCKED           As Integer = -1
        ''' <summary>
        ''' The traffic-light fields are separate from smICON_LED_GREEN, smICON_LED_RED,
        ''' smICON_LED_YELLOW and smICON_LED_INACTIVE. A status shown through one set does not pick
        ''' up the other set's position.
        ''' </summary>
        Private Shared smICON_GREEN_LIGHT        As Integer = -1
        ''' <summary>
        ''' A test of x &gt;= 0 rejects -1 and every other negative value, while x &lt;&gt; -1 lets
        ''' a value such as -2 through, and -2 still throws when used as an image index. The upper
        ''' bound needs its own test: with 12 images, 11 is the last valid position and 12 throws.
        ''' </summary>
        Private Shared smICON_YELLOW_LIGHT       As Integer = -1
        ''' <summary>
        ''' A stored position stays correct only while the image list keeps its order.
        ''' Images.RemoveAt shifts every later entry down by one. After entry 3 is removed, the
        ''' image that was at 5 sits at 4, so a field holding 5 now shows a different image, or
        ''' fails if 5 was the last entry and Count has dropped to 5.
        ''' </summary>
        Private Shared smICON_RED_LIGHT          As Integer = -1
        ''' <summary>
        ''' The left and right total fields are separate from smICON_TOTAL_UP and smICON_TOTAL_DOWN,
        ''' which are declared much further down, so no direction's field stands in for another.
        ''' </summary>
        Private Shared smICON_TOTAL_LEFT         As Integer = -1
        ''' <summary>
        ''' When a position is taken right after Images.Add, the new entry's position is
        ''' Images.Count - 1. With seven images already present, the new one lands at 7 and Count
        ''' becomes 8, so using Count itself without subtracting 1 points one past the last entry.
        ''' </summary>
        Private Shared smICON_TOTAL_RIGHT        As Integer = -1
        ''' <summary>
        ''' The column fields are distinct from smICON_FIX_COLUMN, smICON_RELEASE_COLUMN,
        ''' smICON_INVERT_COLUMN and smICON_CHOOSE_COLUMNS, and each column action reads its own
        ''' position.
        ''' </summary>
        Private Shared smICON_COLUMN_LEFT        As Integer = -1
        ''' <summary>
        ''' Images.IndexOfKey returns -1 when no image has the given key, so storing its result in
        ''' one of these fields keeps the same unassigned marker. A missing key then looks exactly
        ''' like a field that was never set.
        ''' </summary>
        Private Shared smICON_COLUMN_RIGHT       As Integer = -1
        ''' <summary>
        ''' The right page field is declared before the left one, while the total and column pairs
        ''' list left first. Declaration order has no effect on any value, because every field is
        ''' read and written by name.
        ''' </summary>
        Private Shared smICON_PAGE_RIGHT         As Integer = -1
        ''' <summary>
        ''' Option Strict Off also lets a String be assigned to these fields, with a conversion at
        ''' run time. "5" becomes 5, while a string such as "abc" throws InvalidCastException at the
        ''' assignment.
        ''' </summary>
        Private Shared smICON_PAGE_LEFT          As Integer = -1
        ''' <summary>
        ''' Positions are plain numbers, so one field can't be reached by adding to another. If
        ''' smICON_PREVIOUS_VALUE held 8, smICON_NEXT_VALUE would still be -1 until set, and a step
        ''' of +1 from 8 lands on whatever image sits at 9. A step from an unassigned field is
        ''' worse: -1 + 1 = 0 selects the first image without any error.
        ''' </summary>
        Private Shared smICON_PREVIOUS_VALUE     As Integer = -1
        ''' <summary>
        ''' A Boolean converts silently too under Option Strict Off, and Visual Basic turns True
        ''' into -1 and False into 0. Assigning True therefore looks exactly like an unassigned
        ''' field, and assigning False selects the first image.
        ''' </summary>
        Private Shared smICON_NEXT_VALUE         As Integer = -1
        ''' <summary>
        ''' Notes have create and display fields but no change field, whereas text has create,
        ''' display and change. Code that builds a create, display and change set for each kind of
        ''' object can't assume the third field exists.
        ''' </summary>
        Private Shared smICON_ANNOTATION         As Integer = -1
        ''' <summary>
        ''' No lock guards any of these fields. If two threads assign the same field, the later
        ''' write is the value every later reader sees.
        ''' </summary>
        Private Shared smICON_CREATE_NOTE        As Integer = -1
        Private Shared smICON_DISPLAY_NOTE       As Integer = -1
        Private Shared smICON_CALCULATION        As Integer = -1
        Private Shared smICON_GRAPHICS           As Integer = -1
        Private Shared smICON_CREATE_TEXT        As Integer = -1
        Private Shared smICON_DISPLAY_TEXT       As Integer = -1
        Private Shared smICON_CHANGE_TEXT        As Integer = -1
        ''' <summary>
        ''' smICON_VARIANTS is separate from smICON_ALV_VARIANTS, smICON_ALV_VARIANT_CHOOSE and
        ''' smICON_ALV_VARIANT_SAVE. Each of the four variant fields is set on its own.
        ''' </summary>
        Private Shared smICON_VARIANTS           As Integer = -1
        Private Shared smICON_INFORMATION        As Integer = -1
        ''' <summary>
        ''' smICON_ADDRESS and smICON_ADDRESS_LIST are separate positions.
        ''' </summary>
        Private Shared smICON_ADDRESS            As Integer = -1
        
        Private Shared smICON_VIEWER_OPTICAL_ARCHIVE As Integer = -1
    
        ''' <summary>
        ''' smICON_OKAY and smICON_CANCEL are distinct from smICON_SYSTEM_OKAY and
        ''' smICON_SYSTEM_CANCEL. If one of these values is assigned to a Windows Forms property
        ''' such as ButtonBase.ImageIndex, -1 is accepted and shows no image, but any value below -1
        ''' throws ArgumentOutOfRangeException.
        ''' </summary>
        Private Shared smICON_OKAY               As Integer = -1
        Private Shared smICON_CANCEL             As Integer = -1
        ''' <summary>
        ''' Printing has several unlinked fields: this one, smICON_SYSTEM_PRINT,
        ''' smICON_PRINT_WITH_PARAMETERS and smTLB_STD_PRINTPREVIEW. A print command shown in two
        ''' places can show two different images, or an image in one place and nothing in the other.
        ''' </summary>
        Private Shared smICON_PRINT              As Integer = -1
        ''' <summary>
        ''' Create, change and display here do not feed smICON_SYSTEM_MODUS_CREATE,
        ''' smICON_CREATE_COPY or smICON_TOGGLE_DISPLAY_CHANGE, and each of those is read and set by
        ''' its own name.
        ''' </summary>
        Private Shared smICON_CREATE             As Integer = -1
        Private Shared smICON_CHANGE             As Integer = -1
        Private Shared smICON_DISPLAY            As Integer = -1
        ''' <summary>
        ''' smICON_DELETE, smICON_DELETE_ROW, smICON_DELETE_ALL_ATTRIBUTES and smTLB_STD_DELETE are
        ''' all distinct. A delete button has to read the one field that was actually assigned.
        ''' </summary>
        Private Shared smICON_DELETE             As Integer = -1
        ''' <summary>
        ''' smICON_TEST has no link to smICON_PAW_TEST or smICON_PAW_SUBTEST further down.
        ''' </summary>
        Private Shared smICON_TEST               As Integer = -1
        Private Shared smICON_SEARCH             As Integer = -1
        Private Shared smICON_COPY_OBJECT        As Integer = -1
        Private Shared smICON_EXECUTE_OBJECT     As Integer = -1
        Private Shared smICON_SELECT_DETAIL      As Integer = -1
        ''' <summary>
        ''' Row insertion here is separate from smICON_INSERT_MULTIPLE_LINES and smWAD_ADD_LINE, and
        ''' row deletion is separate from smWAD_DELETE_LINE, so each toolbar that adds or removes
        ''' lines reads its own field.
        ''' </summary>
        Private Shared smICON_INSERT_ROW         As Integer = -1
        Private Shared smICON_DELETE_ROW         As Integer = -1
        ''' <summary>
        ''' The message fields hold image positions, not severities. Comparing two of them with &lt;
        ''' or &gt; compares where their images sit in the list and says nothing about which message
        ''' is more serious. If the error image were loaded first, smICON_MESSAGE_ERROR could be 0
        ''' and smICON_MESSAGE_INFORMATION 3.
        ''' </summary>
        Private Shared smICON_MESSAGE_INFORMATION As Integer = -1
        Private Shared smICON_MESSAGE_WARNING    As Integer = -1
        Private Shared smICON_MESSAGE_ERROR      As Integer = -1
        Private Shared smICON_MESSAGE_QUESTION   As Integer = -1
        Private Shared smICON_MESSAGE_CRITICAL   As Integer = -1
        ''' <summary>
        ''' smICON_DISPLAY_MORE and smICON_ENTER_MORE are separate fields. Neither is derived from
        ''' the other or from smICON_DISPLAY.
        ''' </summary>
        Private Shared smICON_DISPLAY_MORE        As Integer = -1
        Private Shared smICON_ENTER_MORE         As Integer = -1
    
        ''' <summary>
        ''' Nothing here evaluates a comparison; these fields only say where each operator's image
        ''' sits. Mapping an operator to its field, for example greater-or-equal to
        ''' smICON_GREATER_EQUAL, is left to the caller.
        ''' </summary>
        Private Shared smICON_EQUAL              As Integer = -1
        Private Shared smICON_NOT_EQUAL          As Integer = -1
        Private Shared smICON_GREATER            As Integer = -1
        Private Shared smICON_LESS               As Integer = -1
        Private Shared smICON_GREATER_EQUAL      As Integer = -1
        Private Shared smICON_LESS_EQUAL         As Integer = -1
        ''' <summary>
        ''' Each include field has an exclude partner, and the interval pair does not depend on the
        ''' pattern pair. All four can hold different positions, or stay -1, each on its own.
        ''' </summary>
        Private Shared smICON_INTERVAL_INCLUDE   As Integer = -1
        Private Shared smICON_INTERVAL_EXCLUDE   As Integer = -1
        Private Shared smICON_PATTERN_INCLUDE    As Integer = -1
        Private Shared smICON_PATTERN_EXCLUDE    As Integer = -1
    
        ''' <summary>
        ''' smICON_PHONE is separate from smICON_PHONE_CALL_IN, smICON_PHONE_CALL_OUT and
        ''' smICON_TELEPHONE_CALL, and smICON_FAX is separate from smICON_FAX_DOC. Two views of the
        ''' same kind of item can therefore show different images.
        ''' </summary>
        Private Shared smICON_PHONE              As Integer = -1
        Private Shared smICON_FAX                As Integer = -1
        Private Shared smICON_MAIL               As Integer = -1
        ''' <summary>
        ''' smICON_TIME and smICON_DATE are separate from smICON_TIME_INA, smICON_TIME_ZONE,
        ''' smICON_TIME_CONTROL, smICON_KEY_DATE, smICON_FINAL_DATE and smICON_DELIVERY_DATE.
        ''' </summary>
        Private Shared smICON_TIME               As Integer = -1
        Private Shared smICON_DATE               As Integer = -1
        ''' <summary>
        ''' smICON_ALARM has no link to smICON_ALERT or smICON_STATUS_ALERT, and the three are
        ''' assigned separately.
        ''' </summary>
        Private Shared smICON_ALARM              As Integer = -1
        Private Shared smICON_PROSHARE           As Integer = -1
        Private Shared smICON_VIDEO              As Integer = -1
        ''' <summary>
        ''' Voice input and voice output are two independent fields with no shared value.
        ''' </summary>
        Private Shared smICON_VOICE_INPUT        As Integer = -1
        Private Shared smICON_VOICE_OUTPUT       As Integer = -1
    
        ''' <summary>
        ''' This green group has one field for each of the ten comparison fields above it, in the
        ''' same order. Because each colour is its own field, the plain, green and red forms of one
        ''' operator can hold three different positions.
        ''' </summary>
        Private Shared smICON_EQUAL_GREEN        As Integer = -1
        Private Shared smICON_NOT_EQUAL_GREEN    As Integer = -1
        Private Shared smICON_GREATER_GREEN      As Integer = -1
        Private Shared smICON_LESS_GREEN         As Integer = -1
        ''' <summary>
        ''' A caller that shows a green form when a condition holds and a red form when it fails has
        ''' to keep two mappings in step. For greater-or-equal it reads smICON_GREATER_EQUAL_GREEN
        ''' on success and smICON_GREATER_EQUAL_RED on failure, and either may still be -1.
        ''' </summary>
        Private Shared smICON_GREATER_EQUAL_GREEN As Integer = -1
        Private Shared smICON_LESS_EQUAL_GREEN   As Integer = -1
        Private Shared smICON_INTERVAL_INCLUDE_GREEN As Integer = -1
        Private Shared smICON_INTERVAL_EXCLUDE_GREEN As Integer = -1
        Private Shared smICON_PATTERN_INCLUDE_GREEN As Integer = -1
        Private Shared smICON_PATTERN_EXCLUDE_GREEN As Integer = -1
    
        ''' <summary>
        ''' This red group holds the same ten comparisons in the same order as the plain and green
        ''' groups. Adding an operator to one of the three groups does not add it to the others.
        ''' </summary>
        Private Shared smICON_EQUAL_RED          As Integer = -1
        Private Shared smICON_NOT_EQUAL_RED      As Integer = -1
        Private Shared smICON_GREATER_RED        As Integer = -1
        Private Shared smICON_LESS_RED           As Integer = -1
        Private Shared smICON_GREATER_EQUAL_RED  As Integer = -1
        Private Shared smICON_LESS_EQUAL_RED     As Integer = -1
        Private Shared smICON_INTERVAL_INCLUDE_RED As Integer = -1
        Private Shared smICON_INTERVAL_EXCLUDE_RED As Integer = -1
        Private Shared smICON_PATTERN_INCLUDE_RED As Integer = -1
        Private Shared smICON_PATTERN_EXCLUDE_RED As Integer = -1
    
        ''' <summary>
        ''' smICON_SYSTEM_SAVE is distinct from smTLB_STD_SAVE and smTLB_STD_SAVE_AS, so a save
        ''' command on the standard toolbar and one that uses this set can show different images.
        ''' </summary>
        Private Shared smICON_SYSTEM_OKAY        As Integer = -1
        Private Shared smICON_SYSTEM_SAVE        As Integer = -1
        Private Shared smICON_SYSTEM_BACK        As Integer = -1
        ''' <summary>
        ''' smICON_SYSTEM_END and smICON_SYSTEM_BACK hold no navigation state. Like the rest of this
        ''' group, they are only image positions.
        ''' </summary>
        Private Shared smICON_SYSTEM_END         As Integer = -1
        Private Shared smICON_SYSTEM_CANCEL      As Integer = -1
        Private Shared smICON_SYSTEM_PRINT       As Integer = -1
    
        ''' <summary>
        ''' The other, previous and next object fields are separate from smICON_INCOMING_OBJECT,
        ''' smICON_OUTGOING_OBJECT and smICON_CLOSE_OBJECT.
        ''' </summary>
        Private Shared smICON_OTHER_OBJECT       As Integer = -1
        Private Shared smICON_PREVIOUS_OBJECT    As Integer = -1
        Private Shared smICON_NEXT_OBJECT        As Integer = -1
    
        Private Shared smICON_SYSTEM_CUT         As Integer = -1
        Private Shared smICON_SYSTEM_COPY        As Integer = -1
        Private Shared smICON_SYSTEM_PASTE       As Integer = -1
        ''' <summary>
        ''' The redo partner of smICON_SYSTEM_UNDO is smICON_SYSTEM_REDO, which is declared further
        ''' down and set on its own. An undo button can therefore have an image while redo is still
        ''' -1.
        ''' </summary>
        Private Shared smICON_SYSTEM_UNDO        As Integer = -1
        Private Shared smICON_SYSTEM_MARK        As Integer = -1
    
        ''' <summary>
        ''' The four paging fields carry no paging state, only image positions. A pager that
        ''' disables its first and previous buttons on page one still reads their images from here.
        ''' </summary>
        Private Shared smICON_FIRST_PAGE         As Integer = -1
        Private Shared smICON_PREVIOUS_PAGE      As Integer = -1
        Private Shared smICON_NEXT_PAGE          As Integer = -1
        Private Shared smICON_LAST_PAGE          As Integer = -1
    
        ''' <summary>
        ''' The create and delete mode fields are separate from smICON_CREATE and smICON_DELETE.
        ''' </summary>
        Private Shared smICON_SYSTEM_MODUS_CREATE As Integer = -1
        Private Shared smICON_SYSTEM_MODUS_DELETE As Integer = -1
        ''' <summary>
        ''' This field and smICON_SYSTEM_USER_MENU differ only by an underscore, yet they are two
        ''' separate fields with their own storage. Assigning a position to one leaves the other at
        ''' -1.
        ''' </summary>
        Private Shared smICON_SYSTEM_USERMENU    As Integer = -1
        ''' <summary>
        ''' Help has many independent fields: this one, smICON_SYSTEM_EXTENDED_HELP,
        ''' smICON_PERSONAL_HELP, smICON_DIALGHELP, smICON_DIALOGHELPACTIV and smWAD_HELP. Setting
        ''' one leaves the others at -1.
        ''' </summary>
        Private Shared smICON_SYSTEM_HELP        As Integer = -1
        ''' <summary>
        ''' smICON_TABLE_SETTINGS is separate from smICON_SYSTEM_SETTINGS and
        ''' smICON_PERSONAL_SETTINGS.
        ''' </summary>
        Private Shared smICON_TABLE_SETTINGS     As Integer = -1
    
        ''' <summary>
        ''' smICON_REPLACE is separate from smICON_WF_REPLACE_WORKITEM.
        ''' </summary>
        Private Shared smICON_REPLACE            As Integer = -1
        ''' <summary>
        ''' smICON_CHECK, smICON_CHECKED and smTLB_STD_CHECK are three different fields, so reading
        ''' one never yields another's position.
        ''' </summary>
        Private Shared smICON_CHECK              As Integer = -1
    
        Private Shared smICON_GENERATE           As Integer = -1
        Private Shared smICON_REFERENCE_LIST     As Integer = -1
        Private Shared smICON_STACK              As Integer = -1
        Private Shared smICON_ACTIVATE           As Integer = -1
        ''' <summary>
        ''' smICON_ICON_LIST is a single Integer like every other field here. It holds one position,
        ''' not a list of images.
        ''' </summary>
        Private Shared smICON_ICON_LIST          As Integer = -1
        ''' <summary>
        ''' Sort up and sort down have an undo field, smICON_SORT_UNDO, that is declared far from
        ''' them and starts at -1 like the rest.
        ''' </summary>
        Private Shared smICON_SORT_UP           As Integer = -1
        Private Shared smICON_SORT_DOWN         As Integer = -1
        Private Shared smICON_LAYOUT_CONTROL     As Integer = -1
        Private Shared smICON_CONVERT           As Integer = -1
        ''' <summary>
        ''' smICON_TOGGLE_DISPLAY_CHANGE, smICON_TOGGLE_DISPLAY and smICON_TOGGLE_FUNCTION are three
        ''' separate fields, so a toggle button has to read the one that was assigned for it.
        ''' </summary>
        Private Shared smICON_TOGGLE_DISPLAY_CHANGE As Integer = -1
        ''' <summary>
        ''' Assigning smICON_SET_STATE changes only this Integer and sets no state anywhere else.
        ''' </summary>
        Private Shared smICON_SET_STATE          As Integer = -1
        ''' <summary>
        ''' The previous and next node fields are independent of each other, and smICON_TREE is a
        ''' further field distinct from both.
        ''' </summary>
        Private Shared smICON_PREVIOUS_NODE      As Integer = -1
        Private Shared smICON_NEXT_NODE          As Integer = -1
        Private Shared smICON_TREE               As Integer = -1
        Private Shared smICON_INSERT_RELATION    As Integer = -1
        Private Shared smICON_FINAL_DATE         As Integer = -1
        Private Shared smICON_HEADER             As Integer = -1
        Private Shared smICON_OVERVIEW           As Integer = -1
        Private Shared smICON_DETAIL             As Integer = -1
        ''' <summary>
        ''' Expanding and collapsing use three unlinked pairs: these two, smICON_EXPAND_ALL with
        ''' smICON_COLLAPSE_ALL, and smICON_DATA_AREA_EXPAND with smICON_DATA_AREA_COLLAPSE.
        ''' </summary>
        Private Shared smICON_EXPAND             As Integer = -1
        Private Shared smICON_COLLAPSE           As Integer = -1
        ''' <summary>
        ''' smICON_BREAKPOINT is separate from the four smICON_DEBUGGER_ fields declared further
        ''' down.
        ''' </summary>
        Private Shared smICON_BREAKPOINT         As Integer = -1
        Private Shared smICON_FOREIGN_KEY        As Integer = -1
        Private Shared smICON_LIST               As Integer = -1
        ''' <summary>
        ''' smICON_CLOSE is distinct from smICON_CLOSE_OBJECT and smICON_SYSTEM_END.
        ''' </summary>
        Private Shared smICON_CLOSE              As Integer = -1
        Private Shared smICON_POSITION           As Integer = -1
        ''' <summary>
        ''' smICON_SUM stores a position and adds nothing up. It is separate from
        ''' smICON_INTERMEDIATE_SUM, smICON_SET_SUM, smICON_SUM_RED and smICON_SUMMARIZE.
        ''' </summary>
        Private Shared smICON_SUM                As Integer = -1
        Private Shared smICON_MOVE               As Integer = -1
        ''' <summary>
        ''' smICON_RETRIEVE is separate from smICON_CALL_RETRIEVE.
        ''' </summary>
        Private Shared smICON_RETRIEVE           As Integer = -1
        Private Shared smICON_REFRESH            As Integer = -1
        Private Shared smICON_SKIP               As Integer = -1
        Private Shared smICON_SYSTEM_SETTINGS    As Integer = -1
        Private Shared smICON_TOOLS              As Integer = -1
        ''' <summary>
        ''' smICON_COMPARE is separate from smICON_APPOINTMENT_COMPARISON and from the
        ''' comparison-operator fields above.
        ''' </summary>
        Private Shared smICON_COMPARE            As Integer = -1
        Private Shared smICON_SHORT_MESSAGE      As Integer = -1
        ''' <summary>
        ''' Import and export here are separate from smICON_PARAMETER_IMPORT,
        ''' smICON_PARAMETER_EXPORT, smICON_IMPORT_ALL_REQUESTS and smICON_IMPORT_TRANSPORT_REQUEST.
        ''' </summary>
        Private Shared smICON_IMPORT             As Integer = -1
        Private Shared smICON_EXPORT             As Integer = -1
        ''' <summary>
        ''' smICON_TRANSPORT is one of several transport-named fields, with smICON_WS_TRANSPORT,
        ''' smICON_TRANSPORT_POINT, smICON_TRANSPORT_PROPOSAL and smICON_TRANSPORTATION_MODE, and
        ''' none of them takes its value from another.
        ''' </summary>
        Private Shared smICON_TRANSPORT          As Integer = -1
        ''' <summary>
        ''' smICON_DESELECT_BLOCK and smICON_SYSTEM_DESELECT are declared far below these selection
        ''' fields and are set on their own, so a block selection and its undoing read fields from
        ''' different parts of the class.
        ''' </summary>
        Private Shared smICON_SELECT_ALL         As Integer = -1
        Private Shared smICON_SELECT_BLOCK       As Integer = -1
        Private Shared smICON_DESELECT_ALL       As Integer = -1
        Private Shared smICON_SEARCH_NEXT        As Integer = -1
        Private Shared smICON_RENAME             As Integer = -1
        ''' <summary>
        ''' smICON_FILTER, smICON_FILTER_UNDO and smQDV_FILTER are three positions. A filter toolbar
        ''' that offers both filtering and its undo reads two of them.
        ''' </summary>
        Private Shared smICON_FILTER             As Integer = -1
        ''' <summary>
        ''' Next is declared before previous here, the reverse of the node fields above. The order
        ''' has no effect, because each field is read by name.
        ''' </summary>
        Private Shared smICON_NEXT_HIERARCHY_LEVEL As Integer = -1
        Private Shared smICON_PREVIOUS_HIERARCHY_LEVEL As Integer = -1
        Private Shared smICON_SYSTEM_POSSIBLE_ENTRIES As Integer = -1
        ''' <summary>
        ''' smICON_INTENSIFY has three relatives, smICON_INTENSIFY_UNDO, smICON_INTENSIFY_CRITICAL
        ''' and smICON_INTENSIFY_UNCRITICAL, and each is its own field.
        ''' </summary>
        Private Shared smICON_INTENSIFY          As Integer = -1
        Private Shared smICON_PERSONAL_HELP      As Integer = -1
        ''' <summary>
        ''' smICON_VARIABLE has no link to the smICON_VAR_ comparison fields or the
        ''' smICON_HIERARCHY_VAR_ fields.
        ''' </summary>
        Private Shared smICON_VARIABLE           As Integer = -1
        ''' <summary>
        ''' These local variants are separate from smICON_SYSTEM_CUT, smICON_SYSTEM_COPY,
        ''' smICON_SYSTEM_PASTE and smICON_SYSTEM_MARK. There is no local undo field here, so undo
        ''' has only the smICON_SYSTEM_UNDO position.
        ''' </summary>
        Private Shared smICON_SYSTEM_LOCAL_CUT   As Integer = -1
        Private Shared smICON_SYSTEM_LOCAL_COPY  As Integer = -1
        Private Shared smICON_SYSTEM_LOCAL_PASTE As Integer = -1
        Private Shared smICON_SYSTEM_LOCAL_MARK  As Integer = -1
    
        Private Shared smICON_SYSTEM_REDO        As Integer = -1
        ''' <summary>
        ''' A blank line splits the smICON_BUSINAV_ fields into two runs, and
        ''' smICON_BUSINAV_VALUE_CHAIN joins them later. The prefix groups them by name only.
        ''' </summary>
        Private Shared smICON_BUSINAV_PROCESS As Integer = -1
        Private Shared smICON_BUSINAV_PROCESSMATRIX As Integer = -1
        Private Shared smICON_BUSINAV_SYSORGI As Integer = -1
        Private Shared smICON_BUSINAV_SZENARIO As Integer = -1
        Private Shared smICON_BUSINAV_OBJECTS As Integer = -1
    
        Private Shared smICON_BUSINAV_INFODIAG As Integer = -1
        Private Shared smICON_BUSINAV_ENTITY As Integer = -1
        Private Shared smICON_BUSINAV_PROC_EXIST As Integer = -1
        Private Shared smICON_BUSINAV_COMMDIAG As Integer = -1
        Private Shared smICON_BUSINAV_DATAMODEL As Integer = -1
        ''' <summary>
        ''' smICON_ALIGN is separate from smICON_ALIGN_LEFT, smICON_ALIGN_RIGHT, smICON_ALIGN_CENTER
        ''' and smRD_COLUMN_ALIGN.
        ''' </summary>
        Private Shared smICON_ALIGN As Integer = -1
        ''' <summary>
        ''' smICON_CUT_RELATION and smICON_INSERT_RELATION are separate, and so are smICON_RELATION
        ''' and smICON_RELATIONSHIP.
        ''' </summary>
        Private Shared smICON_CUT_RELATION As Integer = -1
        ''' <summary>
        ''' Fixing and releasing a column use two fields, so a toggle between them reads whichever
        ''' one matches the column's current state.
        ''' </summary>
        Private Shared smICON_FIX_COLUMN As Integer = -1
        Private Shared smICON_RELEASE_COLUMN As Integer = -1
        Private Shared smICON_NET_GRAPHIC As Integer = -1
        Private Shared smICON_PLANNING_TABLE As Integer = -1
        Private Shared smICON_PERIOD As Integer = -1
        ''' <summary>
        ''' Zoom in and zoom out are independent, and neither carries a zoom factor.
        ''' </summary>
        Private Shared smICON_ZOOM_IN As Integer = -1
        Private Shared smICON_ZOOM_OUT As Integer = -1
        ''' <summary>
        ''' Three coloured LED fields sit here, while the inactive LED field is declared apart from
        ''' them. Code that steps through LED states has to read all four names.
        ''' </summary>
        Private Shared smICON_LED_GREEN As Integer = -1
        Private Shared smICON_LED_RED As Integer = -1
        Private Shared smICON_LED_YELLOW As Integer = -1
        Private Shared smICON_SYSTEM_EXTENDED_HELP As Integer = -1
        Private Shared smICON_SPACE As Integer = -1
        Private Shared smICON_BUSINAV_VALUE_CHAIN As Integer = -1
        ''' <summary>
        ''' This run holds fourteen smICON_WORKFLOW_ fields, but the prefix continues elsewhere.
        ''' smICON_WORKFLOW_INT_EVENT_DATE, smICON_WORKFLOW_INBOX, smICON_WORKFLOW_DOC_CREATE,
        ''' smICON_WORKFLOW_JOIN, smICON_WORKFLOW_PROCESS, smICON_WORKFLOW_WEB_ACTIVITY and
        ''' smICON_WORKFLOW_ADHOC_ANCHOR appear later, and the smICON_WF_ fields use another prefix
        ''' again.
        ''' </summary>
        Private Shared smICON_WORKFLOW_ACTIVITY As Integer = -1
        Private Shared smICON_WORKFLOW_CONDITION As Integer = -1
        Private Shared smICON_WORKFLOW_DECISION As Integer = -1
        Private Shared smICON_WORKFLOW_CONT_OPERATION As Integer = -1
        Private Shared smICON_WORKFLOW_EXTERNAL_EVENT As Integer = -1
        Private Shared smICON_WORKFLOW_INTERNAL_EVENT As Integer = -1
        Private Shared smICON_WORKFLOW_MULT_CONDITION As Integer = -1
        Private Shared smICON_WORKFLOW_FORK As Integer = -1
        Private Shared smICON_WORKFLOW_EVENT_PRODUCER As Integer = -1
        Private Shared smICON_WORKFLOW_FLOW_OF_CONTROL As Integer = -1
        Private Shared smICON_WORKFLOW_INDEFINITE_STEP As Integer = -1
        ''' <summary>
        ''' Until and while are image positions only, and no loop logic is attached to them.
        ''' </summary>
        Private Shared smICON_WORKFLOW_UNTIL As Integer = -1
        Private Shared smICON_WORKFLOW_WAIT_FOR_EVENTS As Integer = -1
        Private Shared smICON_WORKFLOW_WHILE As Integer = -1
        Private Shared smICON_INTERMEDIATE_SUM As Integer = -1
        ''' <summary>
        ''' smICON_EMPLOYEE is separate from smICON_NEW_EMPLOYEE, smICON_INCOMING_EMPLOYEE and
        ''' smICON_OUTGOING_EMPLOYEE.
        ''' </summary>
        Private Shared smICON_EMPLOYEE As Integer = -1
        Private Shared smICON_TIME_ZONE As Integer = -1
        ''' <summary>
        ''' smICON_RELEASE is separate from smICON_RELEASE_COLUMN.
        ''' </summary>
        Private Shared smICON_RELEASE As Integer = -1
        Private Shared smICON_QUALIFY As Integer = -1
        Private Shared smICON_ISO_CODE As Integer = -1
        ''' <summary>
        ''' smICON_MODIFY is separate from the four smICON_MODIFICATION_ fields and from
        ''' smICON_MODIFIED_OBJECT.
        ''' </summary>
        Private Shared smICON_MODIFY As Integer = -1
        Private Shared smICON_GET_AREA As Integer = -1
        ''' <summary>
        ''' smICON_INTERFACE is separate from smICON_OO_INTERFACE and smICON_OO_INTERFACE_IC.
        ''' </summary>
        Private Shared smICON_INTERFACE As Integer = -1
        ''' <summary>
        ''' The routing fields are split. These four come first, and smICON_ROUTING,
        ''' smICON_ROUTING_SUB_OPERATION, smICON_ROUTING_REF_SUB_OPERATION, smICON_ROUTING_SEQUENCE
        ''' and smICON_MATERIAL_ROUTING_ALLOC are declared much later.
        ''' </summary>
        Private Shared smICON_ROUTING_OPERATION As Integer = -1
        Private Shared smICON_ROUTING_REF_OPERATION As Integer = -1
        Private Shared smICON_ROUTING_TASK As Integer = -1
        Private Shared smICON_ROUTING_TODO As Integer = -1
        Private Shared smICON_EXPAND_ALL As Integer = -1
        Private Shared smICON_COLLAPSE_ALL As Integer = -1
        Private Shared smICON_SYSTEM_SAP_MENU As Integer = -1
        ''' <summary>
        ''' The menu fields here, along with smICON_SYSTEM_FAVORITES, are separate from
        ''' smICON_INSERT_FAVORITES and smICON_DELETE_FAVORITES, which are declared elsewhere in the
        ''' class.
        ''' </summary>
        Private Shared smICON_SYSTEM_COMP_MENU As Integer = -1
        Private Shared smICON_SYSTEM_USER_MENU As Integer = -1
        Private Shared smICON_SYSTEM_FAVORITES As Integer = -1
    '%%%%%%%%%%% BW - V2.1 %%%%%%%%%%%%%%%%%%%
        Private Shared smICON_BIW_INFO_SOURCE As Integer = -1
        Private Shared smICON_BIW_APPLICATION As Integer = -1
        Private Shared smICON_BIW_INFO_AREA As Integer = -1
        Private Shared smICON_BIW_INFO_CUBE As Integer = -1
        ''' <summary>
        ''' smICON_BIW_RULES_INA is declared here, while its active counterpart smICON_BIW_RULES_ACT
        ''' is declared far below. A display that switches between them reads two fields from
        ''' different parts of the class.
        ''' </summary>
        Private Shared smICON_BIW_RULES_INA As Integer = -1
        ''' <summary>
        ''' Another source-system field, smICON_BIW_SOURCE_SYS_OWN, is declared later and apart from
        ''' these four.
        ''' </summary>
        Private Shared smICON_BIW_SOURCE_SYS_GEN As Integer = -1
        Private Shared smICON_BIW_SOURCE_SYS_R3 As Integer = -1
        Private Shared smICON_BIW_SOURCE_SYS_EXT As Integer = -1
        Private Shared smICON_BIW_SOURCE_SYS_FILE As Integer = -1
        ''' <summary>
        ''' smICON_BIW_INFO_CATALOG, smICON_BIW_INFO_OBJECT_CATALOGUE and
        ''' smICON_BW_INFO_OBJECT_CATALOGUE are spelled differently and are three separate fields.
        ''' Code must use the exact spelling of the one it means.
        ''' </summary>
        Private Shared smICON_BIW_INFO_CATALOG As Integer = -1
        Private Shared smICON_BIW_INFO_OBJECT As Integer = -1
        ''' <summary>
        ''' smICON_BIW_MONITOR is separate from smICON_BW_EXCEPTION_MONITOR.
        ''' </summary>
        Private Shared smICON_BIW_MONITOR As Integer = -1
        Private Shared smICON_BIW_SCHEDULER As Integer = -1
        Private Shared smICON_BIW_FORMULA As Integer = -1
        Private Shared smICON_BIW_REF_STRUCTURE As Integer = -1
        ''' <summary>
        ''' Report images are spread over unlinked fields: these two, smICON_REPORT,
        ''' smICON_REPORT_CALL, smICON_REPORT_TEMPLATE, smICON_BW_WEB_REPORT and smRD_Report.
        ''' </summary>
        Private Shared smICON_BIW_REPORT As Integer = -1
        Private Shared smICON_BIW_REPORT_VIEW As Integer = -1
    
        ''' <summary>
        ''' Each _ACT and _INA pair here is made of two fields. A display that switches state has to
        ''' read the field that matches the state, and either one may still be -1.
        ''' </summary>
        Private Shared smICON_MASTER_DATA_ACT As Integer = -1
        Private Shared smICON_MASTER_DATA_INA As Integer = -1
        ''' <summary>
        ''' smICON_TEXT_ACT and smICON_TEXT_INA are separate from smICON_TEXT_FIELD,
        ''' smICON_CREATE_TEXT and the other text fields.
        ''' </summary>
        Private Shared smICON_TEXT_ACT As Integer = -1
        Private Shared smICON_TEXT_INA As Integer = -1
        ''' <summary>
        ''' The hierarchy pair is separate from smICON_HIERARCHY_RED, smICON_HIERARCHY_VAR_GREEN and
        ''' smICON_HIERARCHY_VAR_RED, so a hierarchy display that also shows a colour can read up to
        ''' five fields.
        ''' </summary>
        Private Shared smICON_HIERARCHY_ACT As Integer = -1
        Private Shared smICON_HIERARCHY_INA As Integer = -1
        Private Shared smICON_MOVING_DATA_ACT As Integer = -1
        Private Shared smICON_MOVING_DATA_INA As Integer = -1
        ''' <summary>
        ''' The four debugger fields are independent. A debugger toolbar that shows step into, step
        ''' over, step out and continue reads all four.
        ''' </summary>
        Private Shared smICON_DEBUGGER_STEP_INTO As Integer = -1
        Private Shared smICON_DEBUGGER_STEP_OVER As Integer = -1
        Private Shared smICON_DEBUGGER_STEP_OUT As Integer = -1
        Private Shared smICON_DEBUGGER_CONTINUE As Integer = -1
        ''' <summary>
        ''' smICON_PARAMETER and its four direction fields are separate from smICON_PARAMETER_TABLE
        ''' and smICON_WF_PARAMETER.
        ''' </summary>
        Private Shared smICON_PARAMETER As Integer = -1
        Private Shared smICON_PARAMETER_IMPORT As Integer = -1
        Private Shared smICON_PARAMETER_EXPORT As Integer = -1
        Private Shared smICON_PARAMETER_CHANGING As Integer = -1
        Private Shared smICON_PARAMETER_RESULT As Integer = -1
        ''' <summary>
        ''' This run holds fourteen smICON_OO_ fields. Four more, smICON_OO_CLASS_EVENT,
        ''' smICON_OO_INST_EVENT, smICON_OO_ALIAS and smICON_OO_OBJECT, are declared much later. The
        ''' class and instance forms of attributes and methods are each separate from the plain
        ''' form.
        ''' </summary>
        Private Shared smICON_OO_CLASS As Integer = -1
        Private Shared smICON_OO_INTERFACE As Integer = -1
        Private Shared smICON_OO_ATTRIBUTE As Integer = -1
        Private Shared smICON_OO_CLASS_ATTRIBUTE As Integer = -1
        Private Shared smICON_OO_INST_ATTRIBUTE As Integer = -1
        Private Shared smICON_OO_METHOD As Integer = -1
        Private Shared smICON_OO_CLASS_METHOD As Integer = -1
        Private Shared smICON_OO_INST_METHOD As Integer = -1
        Private Shared smICON_OO_EVENT As Integer = -1
        Private Shared smICON_OO_CONSTANT As Integer = -1
        Private Shared smICON_OO_OVERWRITE As Integer = -1
        Private Shared smICON_OO_CONNECTION As Integer = -1
        Private Shared smICON_OO_INHERITANCE As Integer = -1
        Private Shared smICON_OO_INTERFACE_IC As Integer = -1
        ''' <summary>
        ''' The seven smICON_WS_ fields here are separate from smICON_WS_TRANSPORT,
        ''' smICON_WS_WHSE_STOCK and the four smICON_WS_START_ and smICON_WS_CONFIRM_ fields.
        ''' smICON_WS_RAIL and smICON_WS_PLANE are also distinct from smICON_RAILWAY and
        ''' smICON_FLIGHT.
        ''' </summary>
        Private Shared smICON_WS_TRUCK As Integer = -1
        Private Shared smICON_WS_RAIL As Integer = -1
        Private Shared smICON_WS_SHIP As Integer = -1
        Private Shared smICON_WS_PLANE As Integer = -1
        Private Shared smICON_WS_POST As Integer = -1
        Private Shared smICON_WS_TRANSFER As Integer = -1
        Private Shared smICON_WS_DOUANE As Integer = -1
        ''' <summary>
        ''' smICON_SELECTION is separate from smICON_SELECTION_PERIOD, smICON_INCLUDE_IN_SELECTION
        ''' and smICON_REMOVE_FROM_SELECTION.
        ''' </summary>
        Private Shared smICON_SELECTION As Integer = -1
        ''' <summary>
        ''' Stopping a recording has its own field. smICON_SYSTEM_START_RECORDING and
        ''' smICON_SYSTEM_PLAY are declared much later and set on their own.
        ''' </summary>
        Private Shared smICON_SYSTEM_STOP_RECORDING As Integer = -1
        Private Shared smICON_FENCING As Integer = -1
        Private Shared smICON_BIW_RULES_ACT As Integer = -1
        ''' <summary>
        ''' The characteristics and key-figure pairs are separate from smICON_CHARACTERISTICS_FML,
        ''' smICON_CHARACTERISTICS_HIER and smICON_KEYFIGURE_FML, which are declared near the end of
        ''' the class.
        ''' </summary>
        Private Shared smICON_CHARACTERISTICS_ACT As Integer = -1
        Private Shared smICON_CHARACTERISTICS_INA As Integer = -1
        Private Shared smICON_KEYFIGURE_ACT As Integer = -1
        Private Shared smICON_KEYFIGURE_INA As Integer = -1
        ''' <summary>
        ''' smICON_BIW_INFO_OBJECT_UNITS_ACT and smICON_BIW_INFO_OBJECT_UNITS_INA are another pair
        ''' of state fields that are assigned separately.
        ''' </summary>
        Private Shared smICON_BIW_INFO_OBJECT_UNITS_ACT As Integer = -1
        Private Shared smICON_BIW_INFO_OBJECT_UNITS_INA As Integer = -1
        ''' <summary>
        ''' smICON_WORKFLOW_INT_EVENT_DATE is separate from smICON_WORKFLOW_INTERNAL_EVENT.
        ''' </summary>
        Private Shared smICON_WORKFLOW_INT_EVENT_DATE As Integer = -1
        Private Shared smICON_BIW_INFO_OBJECT_CATALOGUE As Integer = -1
    '%%%%%%%%%%% BW - V2.1 %%%%%%%%%%%%%%%%%%%
    
        Private Shared smICON_SET_A As Integer = -1
        Private Shared smICON_SET_B As Integer = -1
        Private Shared smICON_SET_SUM As Integer = -1
        Private Shared smICON_SET_INTERSECTION As Integer = -1
        Private Shared smICON_SET_A_MINUS_B As Integer = -1
        Private Shared smICON_SET_B_MINUS_A As Integer = -1
        Private Shared smICON_SET_COPY_IN_A As Integer = -1
        Private Shared smICON_SET_COPY_IN_B As Integer = -1
        ''' <summary>
        ''' smICON_DANGEROUS_GOODS and smICON_DANGEROUS_GOOD_CHECK are separate fields, and the
        ''' singular GOOD in the second name has to be typed exactly.
        ''' </summary>
        Private Shared smICON_DANGEROUS_GOODS As Integer = -1
        ''' <summary>
        ''' smICON_DEACTIVATE and smICON_ACTIVATE are independent.
        ''' </summary>
        Private Shared smICON_DEACTIVATE As Integer = -1
        Private Shared smICON_DESELECT_BLOCK As Integer = -1
        ''' <summary>
        ''' Inverting a column and inverting a line use two independent fields.
        ''' </summary>
        Private Shared smICON_INVERT_COLUMN As Integer = -1
        Private Shared smICON_INVERT_LINE As Integer = -1
        Private Shared smICON_FOREIGN_TRADE As Integer = -1
        ''' <summary>
        ''' These small message fields are distinct from smICON_MESSAGE_INFORMATION,
        ''' smICON_MESSAGE_WARNING, smICON_MESSAGE_ERROR, smICON_MESSAGE_QUESTION and
        ''' smICON_MESSAGE_CRITICAL. Each size has to be assigned on its own, or it stays -1.
        ''' </summary>
        Private Shared smICON_MESSAGE_CRITICAL_SMALL As Integer = -1
        Private Shared smICON_MESSAGE_ERROR_SMALL As Integer = -1
        Private Shared smICON_MESSAGE_INFORMATION_SMALL As Integer = -1
        Private Shared smICON_MESSAGE_QUESTION_SMALL As Integer = -1
        Private Shared smICON_MESSAGE_WARNING_SMALL As Integer = -1
        Private Shared smICON_URL As Integer = -1
        Private Shared smICON_SYSTEM_SHORTCUT As Integer = -1
        ''' <summary>
        ''' The planning in and out fields are separate from smICON_PLANNING_TABLE and
        ''' smICON_PLANNING_SITUATION.
        ''' </summary>
        Private Shared smICON_PLANNING_IN As Integer = -1
        Private Shared smICON_PLANNING_OUT As Integer = -1
        ''' <summary>
        ''' Submit, allow and reject are three separate positions, so a screen that offers all three
        ''' reads all three fields.
        ''' </summary>
        Private Shared smICON_SUBMIT As Integer = -1
        Private Shared smICON_ALLOW As Integer = -1
        Private Shared smICON_REJECT As Integer = -1
        Private Shared smICON_SIMULATE As Integer = -1
        ''' <summary>
        ''' This run holds six smICON_TE_ fields. smICON_TE_FLAT_RATE is declared much later and is
        ''' set separately.
        ''' </summary>
        Private Shared smICON_TE_RECEIPTS As Integer = -1
        Private Shared smICON_TE_STOPOVER As Integer = -1
        Private Shared smICON_TE_KM_DIVISION As Integer = -1
        Private Shared smICON_TE_ADVANCE_PAYMENT As Integer = -1
        Private Shared smICON_TE_DEDUCTION As Integer = -1
        Private Shared smICON_TE_COSTS_ASSIGN As Integer = -1
        Private Shared smICON_HISTORY As Integer = -1
        ''' <summary>
        ''' The four modification fields are separate from smICON_MODIFY and smICON_MODIFIED_OBJECT.
        ''' </summary>
        Private Shared smICON_MODIFICATION_CREATE As Integer = -1
        Private Shared smICON_MODIFICATION_OVERVIEW As Integer = -1
        Private Shared smICON_MODIFICATION_ORIGINAL As Integer = -1
        Private Shared smICON_MODIFICATION_RESET As Integer = -1
        ''' <summary>
        ''' smICON_ACTIVE_INACTIVE is one field, not a pair like the _ACT and _INA fields, so it
        ''' holds a single position whatever state is shown.
        ''' </summary>
        Private Shared smICON_ACTIVE_INACTIVE As Integer = -1
        ''' <summary>
        ''' smICON_DEPENDENTS, which has no BEN_ prefix, interrupts the smICON_BEN_ fields, so a
        ''' lookup by prefix would miss it.
        ''' </summary>
        Private Shared smICON_BEN_OFFER As Integer = -1
        Private Shared smICON_BEN_OFFER_DEFAULT As Integer = -1
        Private Shared smICON_BEN_OFFER_EVENT As Integer = -1
        Private Shared smICON_BEN_OFFER_OPEN As Integer = -1
        Private Shared smICON_BEN_WAIVE_COVERAGE As Integer = -1
        Private Shared smICON_DEPENDENTS As Integer = -1
        Private Shared smICON_BEN_CURRENT_BENEFITS As Integer = -1
        Private Shared smICON_BEN_TERMINATION As Integer = -1
        Private Shared smICON_WS_TRANSPORT As Integer = -1
        ''' <summary>
        ''' smICON_ODS_ACT and smICON_ODS_INA form another independent state pair.
        ''' </summary>
        Private Shared smICON_ODS_ACT As Integer = -1
        Private Shared smICON_ODS_INA As Integer = -1
        Private Shared smICON_BIW_INFO_PACKAGE As Integer = -1
        ''' <summary>
        ''' The action fault and success fields are separate from smICON_FAILURE, smICON_CHECKED and
        ''' smICON_OKAY.
        ''' </summary>
        Private Shared smICON_ACTION_FAULT As Integer = -1
        Private Shared smICON_ACTION_SUCCESS As Integer = -1
        Private Shared smICON_DIMENSION As Integer = -1
        ''' <summary>
        ''' smICON_TIME_INA has no matching _ACT field. The nearest name is smICON_TIME, which is a
        ''' separate field.
        ''' </summary>
        Private Shared smICON_TIME_INA As Integer = -1
        ''' <summary>
        ''' smICON_ARROW_LEFT and smICON_ARROW_RIGHT are distinct from the column, page and total
        ''' left and right fields.
        ''' </summary>
        Private Shared smICON_ARROW_LEFT As Integer = -1
        Private Shared smICON_ARROW_RIGHT As Integer = -1
        Private Shared smICON_ABAP As Integer = -1
        Private Shared smICON_ABAP_LOCAL As Integer = -1
        Private Shared smICON_TRANSFER_STRUCTURE As Integer = -1
        Private Shared smICON_OPERATION As Integer = -1
        Private Shared smICON_ACTIVITY As Integer = -1
        Private Shared smICON_ORDER As Integer = -1
        ''' <summary>
        ''' smICON_CUSTOMER is separate from smICON_CUSTOMER_WAREHOUSE and
        ''' smICON_CUSTOMER_MASTER_DATA_LIST, and smICON_WAREHOUSE is separate from both.
        ''' </summary>
        Private Shared smICON_CUSTOMER As Integer = -1
        Private Shared smICON_WAREHOUSE As Integer = -1
        Private Shared smICON_DISPO_LEVEL As Integer = -1
        Private Shared smICON_DISTRIBUTION As Integer = -1
        Private Shared smICON_CUSTOMER_WAREHOUSE As Integer = -1
        Private Shared smICON_TRANSPORT_POINT As Integer = -1
        Private Shared smICON_MATERIAL As Integer = -1
        Private Shared smICON_MODEL As Integer = -1
        Private Shared smICON_PLANT As Integer = -1
        Private Shared smICON_PRODUCT_GROUP As Integer = -1
        Private Shared smICON_RELATIONSHIP As Integer = -1
        Private Shared smICON_RESOURCE As Integer = -1
        Private Shared smICON_STORE_LOCATION As Integer = -1
        Private Shared smICON_SUPPLIER As Integer = -1
        Private Shared smICON_TRANSPORTATION_MODE As Integer = -1
        Private Shared smICON_LOCATION As Integer = -1
        ''' <summary>
        ''' Alert, warning and hint are separate from smICON_STATUS_ALERT, smICON_MESSAGE_WARNING
        ''' and smICON_MESSAGE_WARNING_SMALL.
        ''' </summary>
        Private Shared smICON_ALERT As Integer = -1
        Private Shared smICON_WARNING As Integer = -1
        Private Shared smICON_HINT As Integer = -1
        ''' <summary>
        ''' The working plan and maintenance plan fields are separate from
        ''' smICON_MAINTENANCE_OBJECT_LIST.
        ''' </summary>
        Private Shared smICON_WORKING_PLAN As Integer = -1
        Private Shared smICON_MAINTENANCE_PLAN As Integer = -1
        Private Shared smICON_REPORT As Integer = -1
        Private Shared smICON_WORKPLACE As Integer = -1
        Private Shared smICON_EQUIPMENT As Integer = -1
        Private Shared smICON_TECHNICAL_PLACE As Integer = -1
        ''' <summary>
        ''' smICON_BOM and smICON_BOM_ITEM are joined much later by smICON_BOM_SUB_ITEM, and each
        ''' one is set on its own.
        ''' </summary>
        Private Shared smICON_BOM As Integer = -1
        Private Shared smICON_BOM_ITEM As Integer = -1
        ''' <summary>
        ''' The document and revision fields are separate from smICON_BINARY_DOCUMENT,
        ''' smICON_ANY_DOCUMENT, smICON_OTF_DOCUMENT, smICON_OFFICE_DOCUMENT and
        ''' smICON_LINKED_DOCUMENT.
        ''' </summary>
        Private Shared smICON_DOCUMENT As Integer = -1
        Private Shared smICON_DOCUMENT_REVISION As Integer = -1
        Private Shared smICON_MATERIAL_REVISION As Integer = -1
        Private Shared smICON_CHANGE_NUMBER As Integer = -1
        ''' <summary>
        ''' The flight, car, hotel and railway fields do not share values with smICON_WS_PLANE or
        ''' smICON_WS_RAIL.
        ''' </summary>
        Private Shared smICON_FLIGHT As Integer = -1
        Private Shared smICON_CAR As Integer = -1
        Private Shared smICON_HOTEL As Integer = -1
        Private Shared smICON_RAILWAY As Integer = -1
        Private Shared smICON_MONEY As Integer = -1
        Private Shared smICON_QUESTION As Integer = -1
        ''' <summary>
        ''' Booking state is spread over six fields, two booking results and four statuses.
        ''' smICON_STORNO, a little further down, is separate from smICON_STATUS_REVERSE.
        ''' </summary>
        Private Shared smICON_BOOKING_OK As Integer = -1
        Private Shared smICON_BOOKING_STOP As Integer = -1
        Private Shared smICON_STATUS_OPEN As Integer = -1
        Private Shared smICON_STATUS_BOOKED As Integer = -1
        Private Shared smICON_STATUS_PARTLY_BOOKED As Integer = -1
        Private Shared smICON_STATUS_REVERSE As Integer = -1
        Private Shared smICON_PREFERENCE As Integer = -1
        ''' <summary>
        ''' Next step is declared before previous step. As elsewhere, declaration order has no
        ''' bearing on the values.
        ''' </summary>
        Private Shared smICON_NEXT_STEP As Integer = -1
        Private Shared smICON_PREVIOUS_STEP As Integer = -1
        Private Shared smICON_STORNO As Integer = -1
        Private Shared smICON_INTERCHANGE As Integer = -1
        Private Shared smICON_CASHING_UP As Integer = -1
        Private Shared smICON_WORKLOAD As Integer = -1
        Private Shared smICON_PROPOSITION As Integer = -1
        ''' <summary>
        ''' Presence and absence are two independent fields, and smICON_SICKNESS and smICON_HOLIDAY
        ''' are further fields declared far below.
        ''' </summary>
        Private Shared smICON_PRESENCE As Integer = -1
        Private Shared smICON_ABSENCE As Integer = -1
        Private Shared smICON_TIME_CONTROL As Integer = -1
        ''' <summary>
        ''' smICON_POSITION_HR and smICON_HR_POSITION differ only in word order and are two separate
        ''' fields, and smICON_POSITION is a third. Code has to name the exact one that was
        ''' assigned.
        ''' </summary>
        Private Shared smICON_POSITION_HR As Integer = -1
        Private Shared smICON_PARAMETER_TABLE As Integer = -1
        Private Shared smICON_TASK As Integer = -1
        Private Shared smICON_COST_CENTER As Integer = -1
        Private Shared smICON_MANAGER As Integer = -1
        ''' <summary>
        ''' smICON_ORG_UNIT is separate from smICON_HR_ORG_UNIT and the other org-unit state fields.
        ''' </summary>
        Private Shared smICON_ORG_UNIT As Integer = -1
        Private Shared smICON_QUERY As Integer = -1
        Private Shared smICON_WORKFLOW_INBOX As Integer = -1
        Private Shared smICON_FAST_ENTRY As Integer = -1
        Private Shared smICON_LIFE_EVENTS As Integer = -1
        Private Shared smICON_WORK_CENTER As Integer = -1
        Private Shared smICON_GRADUATE As Integer = -1
        Private Shared smICON_EXTRA As Integer = -1
        Private Shared smICON_CONVERT_ALL As Integer = -1
        Private Shared smICON_RELATION As Integer = -1
        Private Shared smICON_CONFIGURATION As Integer = -1
        Private Shared smICON_WIZARD As Integer = -1
        Private Shared smICON_LED_INACTIVE As Integer = -1
        ''' <summary>
        ''' The store and link fields come as three pairs, plain, late and early, and each of the
        ''' six is set on its own.
        ''' </summary>
        Private Shared smICON_STORE As Integer = -1
        Private Shared smICON_LINK As Integer = -1
        Private Shared smICON_LATE_STORE As Integer = -1
        Private Shared smICON_LATE_LINK As Integer = -1
        Private Shared smICON_EARLY_STORE As Integer = -1
        Private Shared smICON_EARLY_LINK As Integer = -1
        ''' <summary>
        ''' These four smICON_OO_ fields extend the run declared much earlier, and only the prefix
        ''' ties them to it.
        ''' </summary>
        Private Shared smICON_OO_CLASS_EVENT As Integer = -1
        Private Shared smICON_OO_INST_EVENT As Integer = -1
        Private Shared smICON_OO_ALIAS As Integer = -1
        Private Shared smICON_OO_OBJECT As Integer = -1
        ''' <summary>
        ''' smICON_JOB is separate from smICON_BACKGROUND_JOB, smICON_JOB_DETAIL,
        ''' smICON_SHOW_EXTERNAL_JOBS and the new, incoming, outgoing and terminated job fields.
        ''' </summary>
        Private Shared smICON_JOB As Integer = -1
        ''' <summary>
        ''' The delivery fields here are separate from smICON_DELIVERY, smICON_DELIVERY_INBOUND and
        ''' smICON_DELIVERY_NO_CONFIRMATION, which are declared later.
        ''' </summary>
        Private Shared smICON_DELIVERY_DATE As Integer = -1
        Private Shared smICON_DELIVERY_COMPLETE As Integer = -1
        Private Shared smICON_DELIVERY_PROPOSAL As Integer = -1
        ''' <summary>
        ''' The four smICON_PDIR_ fields are declared as back with switch, back, foreward, and
        ''' foreward with switch. References must spell the names exactly as declared.
        ''' </summary>
        Private Shared smICON_PDIR_BACK_SWITCH As Integer = -1
        Private Shared smICON_PDIR_BACK As Integer = -1
        Private Shared smICON_PDIR_FOREWARD As Integer = -1
        Private Shared smICON_PDIR_FOREWARD_SWITCH As Integer = -1
        Private Shared smICON_FINITE As Integer = -1
        Private Shared smICON_NONWORK As Integer = -1
        ''' <summary>
        ''' The four smICON_PM_ fields are independent of one another.
        ''' </summary>
        Private Shared smICON_PM_FREE As Integer = -1
        Private Shared smICON_PM_INSERT As Integer = -1
        Private Shared smICON_PM_PRESS As Integer = -1
        Private Shared smICON_PM_ORDER As Integer = -1
        Private Shared smICON_DANGEROUS_GOOD_CHECK As Integer = -1
        Private Shared smICON_WORKFLOW_DOC_CREATE As Integer = -1
        ''' <summary>
        ''' smICON_WF_LINK and smICON_WF_UNLINK are separate from smICON_LINK and smICON_UNLINK.
        ''' </summary>
        Private Shared smICON_WF_LINK As Integer = -1
        Private Shared smICON_WF_UNLINK As Integer = -1
        ''' <summary>
        ''' Eight work-item states are declared here, and a ninth work-item field,
        ''' smICON_WF_WORKITEM_OL, comes further down. Code that maps a work-item state to an image
        ''' has to cover every state it can meet, because a state with no field has nothing to read.
        ''' </summary>
        Private Shared smICON_WF_WORKITEM_READY As Integer = -1
        Private Shared smICON_WF_WORKITEM_RESERVED As Integer = -1
        Private Shared smICON_WF_WORKITEM_STARTED As Integer = -1
        Private Shared smICON_WF_WORKITEM_COMMITTED As Integer = -1
        Private Shared smICON_WF_WORKITEM_WAITING As Integer = -1
        Private Shared smICON_WF_WORKITEM_COMPLETED As Integer = -1
        Private Shared smICON_WF_WORKITEM_ERROR As Integer = -1
        Private Shared smICON_WF_WORKITEM_CANCEL As Integer = -1
        ''' <summary>
        ''' smICON_WF_RESERVE_WORKITEM is separate from smICON_WF_WORKITEM_RESERVED.
        ''' </summary>
        Private Shared smICON_WF_RESERVE_WORKITEM As Integer = -1
        Private Shared smICON_WF_REPLACE_WORKITEM As Integer = -1
        Private Shared smICON_PROFIT_CENTER As Integer = -1
        Private Shared smICON_WF_RULE_SYSTEM As Integer = -1
        Private Shared smICON_WF_PARAMETER As Integer = -1
    
        Private Shared smICON_JAPAN As Integer = -1
        Private Shared smICON_SLS As Integer = -1
        Private Shared smICON_CUSTOMS As Integer = -1
        Private Shared smICON_LEGAL_REG As Integer = -1
        Private Shared smICON_COMPANY_CODE As Integer = -1
        Private Shared smICON_UNIT_COSTING As Integer = -1
        Private Shared smICON_BASE_PLANNING_OBJECT As Integer = -1
        Private Shared smICON_ACTIVITY_TYPE As Integer = -1
        Private Shared smICON_RENTAL_AGREEMENT As Integer = -1
        Private Shared smICON_REAL_ESTATE_OBJECT As Integer = -1
        ''' <summary>
        ''' smICON_COMPLETE is separate from smICON_DELIVERY_COMPLETE and
        ''' smICON_WF_WORKITEM_COMPLETED.
        ''' </summary>
        Private Shared smICON_COMPLETE As Integer = -1
        Private Shared smICON_PARTNER As Integer = -1
        ''' <summary>
        ''' smICON_PROTOCOL is separate from smICON_ERROR_PROTOCOL.
        ''' </summary>
        Private Shared smICON_PROTOCOL As Integer = -1
        Private Shared smICON_MAINTENANCE_OBJECT_LIST As Integer = -1
        Private Shared smICON_XXL As Integer = -1
        Private Shared smICON_WORD_PROCESSING As Integer = -1
        Private Shared smICON_ABC As Integer = -1
        Private Shared smICON_ALV_VARIANT_CHOOSE As Integer = -1
        Private Shared smICON_ALV_VARIANT_SAVE As Integer = -1
        Private Shared smICON_EXCLUDED_CORRESPONDENCE As Integer = -1
        ''' <summary>
        ''' Increasing and decreasing decimals use two independent positions.
        ''' </summary>
        Private Shared smICON_INCREASE_DECIMAL As Integer = -1
        Private Shared smICON_DECREASE_DECIMAL As Integer = -1
        Private Shared smICON_ERROR_PROTOCOL As Integer = -1
        Private Shared smICON_PARTNER_SALES_ACTIVITY As Integer = -1
        ''' <summary>
        ''' Other fields are declared between smICON_PHONE_CALL_IN and smICON_PHONE_CALL_OUT, and
        ''' the pair is linked by name only.
        ''' </summary>
        Private Shared smICON_PHONE_CALL_IN As Integer = -1
        Private Shared smICON_NAFTA As Integer = -1
        Private Shared smICON_EU As Integer = -1
        Private Shared smICON_PHONE_CALL_OUT As Integer = -1
        Private Shared smICON_CONTROLLING_AREA As Integer = -1
        Private Shared smICON_DISTRIBUTION_LIST As Integer = -1
        Private Shared smICON_MAIL_SAP_UNREAD As Integer = -1
        Private Shared smICON_MAIL_SAP_READ As Integer = -1
        ''' <summary>
        ''' The open and closed envelope fields are independent of the mail fields above them.
        ''' </summary>
        Private Shared smICON_ENVELOPE_OPEN As Integer = -1
        Private Shared smICON_ENVELOPE_CLOSED As Integer = -1
        Private Shared smICON_OFFICE_DOCUMENT As Integer = -1
        Private Shared smICON_INCLUDE_IN_SELECTION As Integer = -1
        Private Shared smICON_WF_WORKITEM_OL As Integer = -1
        ''' <summary>
        ''' The new, new-if-full and empty handling-unit fields are separate from smICON_PACKING and
        ''' smICON_UNPACK.
        ''' </summary>
        Private Shared smICON_NEW_HANDLING_UNIT As Integer = -1
        Private Shared smICON_NEW_HANDLING_IF_FULL As Integer = -1
        Private Shared smICON_PACKING As Integer = -1
        Private Shared smICON_UNPACK As Integer = -1
        Private Shared smICON_EMPTY_HANDLING_UNIT As Integer = -1
        ''' <summary>
        ''' smICON_LIGHT_OUT is declared far from the green, yellow and red light fields and is
        ''' assigned on its own.
        ''' </summary>
        Private Shared smICON_LIGHT_OUT As Integer = -1
        ''' <summary>
        ''' Six smICON_PS_ fields sit here, and smICON_PS_MILESTONE and smICON_PS_PROJECT_TEXT
        ''' follow much later. smICON_PS_RELATIONSHIP is separate from smICON_RELATIONSHIP.
        ''' </summary>
        Private Shared smICON_PS_PROJECT_DEFINITION As Integer = -1
        Private Shared smICON_PS_WBS_ELEMENT As Integer = -1
        Private Shared smICON_PS_NETWORK_HEADER As Integer = -1
        Private Shared smICON_PS_NETWORK_ACTIVITY As Integer = -1
        Private Shared smICON_PS_ACTIVITY_ELEMENT As Integer = -1
        Private Shared smICON_PS_RELATIONSHIP As Integer = -1
        ''' <summary>
        ''' smICON_STATUS is separate from smICON_STATUS_OVERVIEW, smICON_SPOOL_STATUS,
        ''' smICON_NO_STATUS and the other status fields.
        ''' </summary>
        Private Shared smICON_STATUS As Integer = -1
        Private Shared smICON_BATCH As Integer = -1
        Private Shared smICON_ADMINISTRATIVE_DATA As Integer = -1
        Private Shared smICON_STOCK As Integer = -1
        Private Shared smICON_ACCOUNT_ASSIGNMENT As Integer = -1
        Private Shared smICON_LOT_ORIGIN As Integer = -1
        Private Shared smICON_INSPECTION_LOT As Integer = -1
        Private Shared smICON_SHOW_EXTERNAL_JOBS As Integer = -1
        ''' <summary>
        ''' Spool request, output request and spool status are three separate fields.
        ''' </summary>
        Private Shared smICON_SPOOL_REQUEST As Integer = -1
        Private Shared smICON_OUTPUT_REQUEST As Integer = -1
        ''' <summary>
        ''' Other fields are declared between smICON_DELETE_FAVORITES and smICON_INSERT_FAVORITES,
        ''' and the two are linked by name only.
        ''' </summary>
        Private Shared smICON_DELETE_FAVORITES As Integer = -1
        Private Shared smICON_SHOW_EVENTS As Integer = -1
        Private Shared smICON_SPOOL_STATUS As Integer = -1
        Private Shared smICON_INSERT_FAVORITES As Integer = -1
        Private Shared smICON_PRINT_WITH_PARAMETERS As Integer = -1
        ''' <summary>
        ''' The used and mapped relation fields are separate from smICON_RELATION and
        ''' smICON_CUT_RELATION.
        ''' </summary>
        Private Shared smICON_USED_RELATION As Integer = -1
        Private Shared smICON_MAPPED_RELATION As Integer = -1
        ''' <summary>
        ''' smICON_CREATE_COPY is separate from smICON_COPY_OBJECT and smICON_CREATE.
        ''' </summary>
        Private Shared smICON_CREATE_COPY As Integer = -1
        Private Shared smICON_FLUSH As Integer = -1
        Private Shared smICON_DEFECT As Integer = -1
        ''' <summary>
        ''' smICON_BW_GIS is separate from the ten smICON_GIS_ fields declared further down.
        ''' </summary>
        Private Shared smICON_BW_GIS As Integer = -1
        Private Shared smICON_BW_INFO_CUBE_SAP As Integer = -1
        Private Shared smICON_BW_INFO_CUBE_INA As Integer = -1
        Private Shared smICON_BW_INFO_OBJECT_CATALOGUE As Integer = -1
        Private Shared smICON_BW_SUGGEST_VALUE As Integer = -1
        ''' <summary>
        ''' The three smICON_DOC_ fields are separate from smICON_DOCUMENT and from smICON_DETAIL.
        ''' </summary>
        Private Shared smICON_DOC_POSITION_PROPOSAL As Integer = -1
        Private Shared smICON_CUSTOMER_MASTER_DATA_LIST As Integer = -1
        Private Shared smICON_STATUS_OVERVIEW As Integer = -1
        Private Shared smICON_DOC_HEADER_DETAIL As Integer = -1
        Private Shared smICON_DOC_ITEM_DETAIL As Integer = -1
        ''' <summary>
        ''' Two other fields separate the availability check and availability display fields, which
        ''' are linked by name only.
        ''' </summary>
        Private Shared smICON_AVAILABILITY_CHECK As Integer = -1
        Private Shared smICON_PRICE As Integer = -1
        Private Shared smICON_SCHEDULE_LINE As Integer = -1
        Private Shared smICON_AVAILABILITY_DISPLAY As Integer = -1
        Private Shared smICON_STATISTICS As Integer = -1
        Private Shared smICON_CLAIM As Integer = -1
        Private Shared smICON_PLANNING_SITUATION As Integer = -1
        Private Shared smICON_CHANGE_ORDER As Integer = -1
        Private Shared smICON_PRODUCT_REQUIREMENTS As Integer = -1
        Private Shared smICON_PRODUCT_RECEIPTS As Integer = -1
        Private Shared smICON_ATTACHMENT As Integer = -1
        ''' <summary>
        ''' Folder images use many fields: the closed, open and object folders here, smICON_FOLDER,
        ''' and the linked-folder pair near the end of the class. None of them is derived from
        ''' another.
        ''' </summary>
        Private Shared smICON_CLOSED_FOLDER As Integer = -1
        Private Shared smICON_OPEN_FOLDER As Integer = -1
        Private Shared smICON_OBJECT_FOLDER As Integer = -1
        Private Shared smICON_OUTBOX As Integer = -1
        Private Shared smICON_RESUBMISSION As Integer = -1
        ''' <summary>
        ''' smICON_PRIVATE_FILES and smICON_PUBLIC_FILES are separate from smICON_PUBLIC.
        ''' </summary>
        Private Shared smICON_PRIVATE_FILES As Integer = -1
        Private Shared smICON_PUBLIC_FILES As Integer = -1
        Private Shared smICON_SUBSCRIPTION As Integer = -1
        Private Shared smICON_AVERAGE As Integer = -1
        ''' <summary>
        ''' Bold, italic and underline here are separate from smTLB_FMT_BOLD, smTLB_FMT_ITALIC and
        ''' smTLB_FMT_UNDERLINE, so a format toolbar and another control can show different images
        ''' for the same style.
        ''' </summary>
        Private Shared smICON_BOLD As Integer = -1
        Private Shared smICON_ITALIC As Integer = -1
        Private Shared smICON_UNDERLINE As Integer = -1
        ''' <summary>
        ''' These alignment fields cover left, right, centre and justified. The smTLB_FMT_ alignment
        ''' fields add top, vertical centre and bottom but have no justified field.
        ''' </summary>
        Private Shared smICON_ALIGN_LEFT As Integer = -1
        Private Shared smICON_ALIGN_RIGHT As Integer = -1
        Private Shared smICON_ALIGN_CENTER As Integer = -1
        Private Shared smICON_JUSTIFIED As Integer = -1
        ''' <summary>
        ''' smICON_COLOR is a single field, while the format toolbar splits colour into
        ''' smTLB_FMT_FILL_COLOR and smTLB_FMT_FONT_COLOR.
        ''' </summary>
        Private Shared smICON_COLOR As Integer = -1
        Private Shared smICON_DELETE_ALL_ATTRIBUTES As Integer = -1
        Private Shared smICON_IDOC As Integer = -1
        Private Shared smICON_HOST As Integer = -1
        ''' <summary>
        ''' The four smICON_SYM_ server fields are independent of smICON_HOST.
        ''' </summary>
        Private Shared smICON_SYM_SPOOL_SERVER As Integer = -1
        Private Shared smICON_SYM_REAL_SERVER As Integer = -1
        Private Shared smICON_SYM_LOG_SERVER As Integer = -1
        Private Shared smICON_SYM_ALT_SERVER As Integer = -1
        ''' <summary>
        ''' Connect and disconnect are separate from smICON_OO_CONNECTION and
        ''' smICON_CONNECTION_OBJECT.
        ''' </summary>
        Private Shared smICON_CONNECT As Integer = -1
        Private Shared smICON_DISCONNECT As Integer = -1
        Private Shared smICON_FILTER_UNDO As Integer = -1
        Private Shared smICON_SET_SUM_UNDO As Integer = -1
        Private Shared smICON_INTENSIFY_UNDO As Integer = -1
        ''' <summary>
        ''' This undo field, together with smICON_FILTER_UNDO, smICON_SET_SUM_UNDO and
        ''' smICON_INTENSIFY_UNDO, is a separate position from the action it belongs to. Assigning
        ''' the action's field leaves its undo field at -1.
        ''' </summary>
        Private Shared smICON_SORT_UNDO As Integer = -1
        Private Shared smICON_BW_DATA_MARTS As Integer = -1
        ''' <summary>
        ''' smICON_REMOVE_FROM_SELECTION is declared far from smICON_INCLUDE_IN_SELECTION, and the
        ''' two are linked only by name.
        ''' </summary>
        Private Shared smICON_REMOVE_FROM_SELECTION As Integer = -1
        Private Shared smICON_BW_CHARACTERISTICS_SAP As Integer = -1
        Private Shared smICON_BW_KEYFIGURE_SAP As Integer = -1
        Private Shared smICON_BW_INFO_OBJECT_UNITS_SAP As Integer = -1
        Private Shared smICON_BW_TIME_SAP As Integer = -1
        Private Shared smICON_BW_RULES_SAP As Integer = -1
        Private Shared smICON_BW_REPORT_SAP As Integer = -1
        Private Shared smICON_BW_VARIABLE_SAP As Integer = -1
        Private Shared smICON_BW_REF_STRUCTURE_SAP As Integer = -1
        Private Shared smICON_BW_SELECTION_SAP As Integer = -1
        ''' <summary>
        ''' The inspection method and characteristic fields here and smICON_INSPECTION_LOT above are
        ''' each set separately.
        ''' </summary>
        Private Shared smICON_INSPECTION_METHOD As Integer = -1
        Private Shared smICON_CATALOG As Integer = -1
        Private Shared smICON_INSERT_MULTIPLE_LINES As Integer = -1
        Private Shared smICON_INSPECTION_CHARACTERISTIC As Integer = -1
        Private Shared smICON_PHYSICAL_SAMPLE As Integer = -1
        Private Shared smICON_BW_FORMULA_SAP As Integer = -1
        Private Shared smICON_BW_INFO_CATALOGUE_SAP As Integer = -1
        ''' <summary>
        ''' The budget fields are split. smICON_BUDGET_STRUCTURE_ELEMENT sits here, and
        ''' smICON_BUDGET_UPDATE and smICON_BUDGET_TRANSFER follow a few fields later.
        ''' </summary>
        Private Shared smICON_BUDGET_STRUCTURE_ELEMENT As Integer = -1
        Private Shared smICON_FINANCING As Integer = -1
        ''' <summary>
        ''' The reclassification rule and the reclassification use two fields.
        ''' </summary>
        Private Shared smICON_RECLASSIFICATION_RULE As Integer = -1
        Private Shared smICON_RECLASSIFICATION As Integer = -1
        ''' <summary>
        ''' smICON_REMOVE is separate from smICON_DELETE and from smICON_REMOVE_FROM_SELECTION.
        ''' </summary>
        Private Shared smICON_REMOVE As Integer = -1
        Private Shared smICON_SPECIAL_PURPOSE As Integer = -1
        Private Shared smICON_DEPUTY As Integer = -1
        Private Shared smICON_BUDGET_UPDATE As Integer = -1
        Private Shared smICON_BUDGET_TRANSFER As Integer = -1
        ''' <summary>
        ''' The segment fields come as three, an active field, an inactive field and a third, and
        ''' each is assigned separately.
        ''' </summary>
        Private Shared smICON_BW_SEGMENT_ACT As Integer = -1
        Private Shared smICON_BW_SEGMENT_INA As Integer = -1
        Private Shared smICON_BW_SEGMENT_SAP As Integer = -1
        Private Shared smICON_MASS_CHANGE As Integer = -1
        Private Shared smICON_INTENSIFY_CRITICAL As Integer = -1
        Private Shared smICON_INTENSIFY_UNCRITICAL As Integer = -1
        Private Shared smICON_CHOOSE_COLUMNS As Integer = -1
        Private Shared smICON_TOTAL_UP As Integer = -1
        Private Shared smICON_TOTAL_DOWN As Integer = -1
        ''' <summary>
        ''' smICON_PAGE_UP and smICON_PAGE_DOWN are distinct from smMISC_PAGE_UP, smMISC_PAGE_DOWN,
        ''' smICON_PREVIOUS_PAGE and smICON_NEXT_PAGE. Four fields cover similar paging and never
        ''' share a value.
        ''' </summary>
        Private Shared smICON_PAGE_UP As Integer = -1
        Private Shared smICON_PAGE_DOWN As Integer = -1
        ''' <summary>
        ''' Reading, writing and editing a file are three image positions, and none of them touches
        ''' a file.
        ''' </summary>
        Private Shared smICON_READ_FILE As Integer = -1
        Private Shared smICON_WRITE_FILE As Integer = -1
        Private Shared smICON_EDIT_FILE As Integer = -1
        ''' <summary>
        ''' smICON_PS_MILESTONE and smICON_PS_PROJECT_TEXT extend the smICON_PS_ run declared much
        ''' earlier.
        ''' </summary>
        Private Shared smICON_PS_MILESTONE As Integer = -1
        Private Shared smICON_PS_PROJECT_TEXT As Integer = -1
        ''' <summary>
        ''' smICON_ELEMENT and smICON_STRUCTURE are separate from smICON_PS_ACTIVITY_ELEMENT,
        ''' smICON_TRANSFER_STRUCTURE and smICON_BUDGET_STRUCTURE_ELEMENT.
        ''' </summary>
        Private Shared smICON_ELEMENT As Integer = -1
        Private Shared smICON_STRUCTURE As Integer = -1
        Private Shared smICON_WS_WHSE_STOCK As Integer = -1
        Private Shared smICON_ROUTING As Integer = -1
        Private Shared smICON_MATERIAL_ROUTING_ALLOC As Integer = -1
        Private Shared smICON_ROUTING_SUB_OPERATION As Integer = -1
        Private Shared smICON_ROUTING_REF_SUB_OPERATION As Integer = -1
        Private Shared smICON_ROUTING_SEQUENCE As Integer = -1
        Private Shared smICON_BOM_SUB_ITEM As Integer = -1
        ''' <summary>
        ''' The effectivity period, key date and selection period fields are independent of
        ''' smICON_PERIOD and smICON_DATE, and smICON_EFF is another separate field.
        ''' </summary>
        Private Shared smICON_EFFECTIVITY_PERIOD As Integer = -1
        Private Shared smICON_KEY_DATE As Integer = -1
        Private Shared smICON_SELECTION_PERIOD As Integer = -1
        Private Shared smICON_EFF As Integer = -1
        Private Shared smICON_SUPPLY_AREA As Integer = -1
        Private Shared smICON_REPORT_CALL As Integer = -1
        ''' <summary>
        ''' Assign and unassign are separate from smICON_ACCOUNT_ASSIGNMENT and
        ''' smICON_TE_COSTS_ASSIGN.
        ''' </summary>
        Private Shared smICON_ASSIGN As Integer = -1
        Private Shared smICON_UNASSIGN As Integer = -1
        ''' <summary>
        ''' Start recording and play pair by name only with smICON_SYSTEM_STOP_RECORDING, which is
        ''' declared far above.
        ''' </summary>
        Private Shared smICON_SYSTEM_START_RECORDING As Integer = -1
        Private Shared smICON_SYSTEM_PLAY As Integer = -1
        ''' <summary>
        ''' Translation and translation display use two fields.
        ''' </summary>
        Private Shared smICON_TRANSLATION As Integer = -1
        Private Shared smICON_TRANSLATION_SHOW As Integer = -1
        ''' <summary>
        ''' smICON_CHANGE_PASSWORD holds an image position only and no password data.
        ''' </summary>
        Private Shared smICON_CHANGE_PASSWORD As Integer = -1
        Private Shared smICON_DISTRIBUTE As Integer = -1
        ''' <summary>
        ''' smICON_SYSTEMS is separate from smICON_SYSTEMTYPE.
        ''' </summary>
        Private Shared smICON_SYSTEMS As Integer = -1
        ''' <summary>
        ''' smICON_ACTIVITY_GROUP is separate from smICON_COMPOSITE_ACTIVITYGROUP and
        ''' smICON_USERGROUP, and the names also differ in where they place underscores.
        ''' </summary>
        Private Shared smICON_ACTIVITY_GROUP As Integer = -1
        Private Shared smICON_USERGROUP As Integer = -1
        Private Shared smICON_UNLINK As Integer = -1
        Private Shared smICON_CONTENT_OBJECT As Integer = -1
        Private Shared smICON_OBJECT_LIST As Integer = -1
        Private Shared smICON_FOLDER As Integer = -1
        ''' <summary>
        ''' The difference fields form a forward and back pair, and each is set on its own.
        ''' </summary>
        Private Shared smICON_DIFFERENCE As Integer = -1
        Private Shared smICON_DIFFERENCE_BACK As Integer = -1
        Private Shared smICON_SYSTEM_DESELECT As Integer = -1
        Private Shared smICON_ADOPT As Integer = -1
        Private Shared smICON_TERMINOLOGY As Integer = -1
        Private Shared smICON_TRIANGULAR_RELATIONSHIP As Integer = -1
        Private Shared smICON_AEW_PROJECT As Integer = -1
        ''' <summary>
        ''' smICON_SICKNESS and smICON_HOLIDAY are separate from smICON_ABSENCE.
        ''' </summary>
        Private Shared smICON_SICKNESS As Integer = -1
        Private Shared smICON_HOLIDAY As Integer = -1
        Private Shared smICON_ROLE As Integer = -1
        Private Shared smICON_PERSONNEL_ADMINISTRATION As Integer = -1
    
    '%%%%%%%%%%%%%%%%% MIME Icons %%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_PDF          As Integer = -1
        Private Shared smICON_BMP          As Integer = -1
        Private Shared smICON_FAX_DOC      As Integer = -1
        Private Shared smICON_GIF          As Integer = -1
        Private Shared smICON_HLP          As Integer = -1
        Private Shared smICON_HTT          As Integer = -1
        Private Shared smICON_ITS          As Integer = -1
        Private Shared smICON_JPG          As Integer = -1
        Private Shared smICON_MSG          As Integer = -1
        Private Shared smICON_XLS          As Integer = -1
        Private Shared smICON_XLV          As Integer = -1
        Private Shared smICON_HTM          As Integer = -1
        Private Shared smICON_PPT          As Integer = -1
        Private Shared smICON_DOT          As Integer = -1
        Private Shared smICON_DOC          As Integer = -1
        Private Shared smICON_EML          As Integer = -1
        Private Shared smICON_RTF          As Integer = -1
        Private Shared smICON_TIF          As Integer = -1
        Private Shared smICON_WRI          As Integer = -1
        Private Shared smICON_LWP          As Integer = -1
        Private Shared smICON_LOTUS        As Integer = -1
        Private Shared smICON_VSD          As Integer = -1
        ''' <summary>
        ''' No code here falls back to smICON_DEFAULT_WINDOWS when a more specific field is -1. Any
        ''' fallback has to be written where the fields are read.
        ''' </summary>
        Private Shared smICON_DEFAULT_WINDOWS As Integer = -1
    
        ''' <summary>
        ''' smICON_DISPLAY_TREE is separate from smICON_TREE, and smICON_EXTENDED_SEARCH is separate
        ''' from smICON_SEARCH and smICON_SEARCH_NEXT.
        ''' </summary>
        Private Shared smICON_DISPLAY_TREE As Integer = -1
        Private Shared smICON_EXTENDED_SEARCH As Integer = -1
        ''' <summary>
        ''' smICON_CLOSE_OBJECT and smICON_OPEN are separate from smICON_CLOSE, smICON_OPEN_FOLDER
        ''' and smTLB_STD_OPEN.
        ''' </summary>
        Private Shared smICON_CLOSE_OBJECT As Integer = -1
        Private Shared smICON_OPEN As Integer = -1
        ''' <summary>
        ''' The claim fields use two prefixes, SUBCLAIM_ and SUB_, so a lookup keyed on one prefix
        ''' finds only part of the group.
        ''' </summary>
        Private Shared smICON_POLICY As Integer = -1
        Private Shared smICON_PAYMENT As Integer = -1
        Private Shared smICON_CATASTROPHE As Integer = -1
        Private Shared smICON_AGGREGATE As Integer = -1
        Private Shared smICON_SUBCLAIM_PERSONAL_INJURY As Integer = -1
        Private Shared smICON_SUB_INTELLECTUAL_PROPERTY As Integer = -1
        Private Shared smICON_SUBCLAIM_VEHICLE As Integer = -1
        Private Shared smICON_SUB_PERSONAL_PROPERTY As Integer = -1
        Private Shared smICON_SUBCLAIM_BUILDING As Integer = -1
        Private Shared smICON_SUB_BODILY_INJURY_TREAT As Integer = -1
        Private Shared smICON_SUBCLAIM_BODILY_INJURY As Integer = -1
        Private Shared smICON_SUB_ENVRONMENTAL_SITE As Integer = -1
        Private Shared smICON_SUB_FINANCIAL_IMPAIRMENT As Integer = -1
    '%%%%%%%%%%% BW - Do it - V2.2 %%%%%%%%%%%%%%%%%%%
        Private Shared smICON_BW_PROCESS As Integer = -1
        Private Shared smICON_BW_SIMULATE As Integer = -1
        Private Shared smICON_BW_PROCESS_CANCEL As Integer = -1
        Private Shared smICON_BW_SIMULATE_CANCEL As Integer = -1
    
        Private Shared smICON_DATA_AREA_EXPAND As Integer = -1
        Private Shared smICON_DATA_AREA_COLLAPSE As Integer = -1
        Private Shared smICON_SCRAP As Integer = -1
        Private Shared smICON_IMPORT_ALL_REQUESTS As Integer = -1
        Private Shared smICON_IMPORT_TRANSPORT_REQUEST As Integer = -1
        Private Shared smICON_TOGGLE_DISPLAY As Integer = -1
        Private Shared smICON_TOGGLE_FUNCTION As Integer = -1
        Private Shared smICON_PERSONAL_SETTINGS As Integer = -1
        ''' <summary>
        ''' smICON_PROJECT is separate from smICON_PS_PROJECT_DEFINITION, smICON_PS_PROJECT_TEXT and
        ''' smICON_AEW_PROJECT.
        ''' </summary>
        Private Shared smICON_PROJECT As Integer = -1
        Private Shared smICON_INCLUDE_OBJECTS As Integer = -1
        Private Shared smICON_TRANSFER As Integer = -1
        ''' <summary>
        ''' The distribute, adjust and standard configuration fields are separate from
        ''' smICON_CONFIGURATION.
        ''' </summary>
        Private Shared smICON_DISTRIBUTE_CONFIGURATION As Integer = -1
        Private Shared smICON_ADJUST_CONFIGURATION As Integer = -1
        Private Shared smICON_STANDARD_CONFIGURATION As Integer = -1
        Private Shared smICON_MODIFIED_OBJECT As Integer = -1
        ''' <summary>
        ''' smICON_SELECT_WITH_CONDITION is separate from the selection fields and from
        ''' smQDV_CONDITION.
        ''' </summary>
        Private Shared smICON_SELECT_WITH_CONDITION As Integer = -1
        Private Shared smICON_ADDRESS_LIST As Integer = -1
        Private Shared smICON_APPOINTMENT_COMPARISON As Integer = -1
        Private Shared smICON_BUSINESS_PARTNER_MASTER_D As Integer = -1
        ''' <summary>
        ''' smICON_INCOMPLETION_LOG is separate from smICON_INCOMPLETE.
        ''' </summary>
        Private Shared smICON_INCOMPLETION_LOG As Integer = -1
        ''' <summary>
        ''' smICON_MESSAGE is separate from the smICON_MESSAGE_ fields and from smQDV_MESSAGES.
        ''' </summary>
        Private Shared smICON_MESSAGE As Integer = -1
        ''' <summary>
        ''' Telephone call, visit and letter are separate from smICON_PHONE and smICON_MAIL.
        ''' </summary>
        Private Shared smICON_TELEPHONE_CALL As Integer = -1
        Private Shared smICON_VISIT As Integer = -1
        Private Shared smICON_LETTER As Integer = -1
        Private Shared smICON_OPERATOR As Integer = -1
        Private Shared smICON_SYSTEM_ADMINISTRATOR As Integer = -1
        Private Shared smICON_SAP As Integer = -1
        Private Shared smICON_PUBLIC As Integer = -1
        ''' <summary>
        ''' Unlike smICON_SORT_UNDO, the summarize undo field sits right beside its action, but the
        ''' two are still set separately.
        ''' </summary>
        Private Shared smICON_SUMMARIZE As Integer = -1
        Private Shared smICON_SUMMARIZE_UNDO As Integer = -1
        ''' <summary>
        ''' smICON_SUM_RED has no green partner and no link to smICON_SUM.
        ''' </summary>
        Private Shared smICON_SUM_RED As Integer = -1
    '   V3.0
        Private Shared smICON_UNSPECIFIED_ONE As Integer = -1
        Private Shared smICON_UNSPECIFIED_TWO As Integer = -1
        Private Shared smICON_UNSPECIFIED_THREE As Integer = -1
        Private Shared smICON_UNSPECIFIED_FOUR As Integer = -1
        Private Shared smICON_UNSPECIFIED_FIVE As Integer = -1
    '%%%%%%%%%%%%%%%%%%%%%%% V 3.0 %%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_HR_MANAGER As Integer = -1
        Private Shared smICON_TBH As Integer = -1
        Private Shared smICON_TBH_HOLD As Integer = -1
        Private Shared smICON_NEW_EMPLOYEE As Integer = -1
        Private Shared smICON_INCOMING_EMPLOYEE As Integer = -1
        Private Shared smICON_OUTGOING_EMPLOYEE As Integer = -1
        Private Shared smICON_OBSOLETE_POSITION As Integer = -1
        Private Shared smICON_TERMINATED_POSITION As Integer = -1
        Private Shared smICON_SHARED_POSITION As Integer = -1
        Private Shared smICON_OBSOLETE_SHARED_POSITION As Integer = -1
        ''' <summary>
        ''' The field is declared as smICON_TERMINATED_SHARED_POSITIO, and every reference has to
        ''' use that exact spelling.
        ''' </summary>
        Private Shared smICON_TERMINATED_SHARED_POSITIO As Integer = -1
        Private Shared smICON_HR_POSITION As Integer = -1
        Private Shared smICON_CREATE_POSITION As Integer = -1
        Private Shared smICON_HR_ORG_UNIT As Integer = -1
        Private Shared smICON_TERMINATED_ORG_UNIT As Integer = -1
        Private Shared smICON_NEW_ORG_UNIT As Integer = -1
        Private Shared smICON_OUTGOING_ORG_UNIT As Integer = -1
        Private Shared smICON_INCOMING_ORG_UNIT As Integer = -1
        Private Shared smICON_NEW_TASK As Integer = -1
        Private Shared smICON_TERMINATED_TASK As Integer = -1
        Private Shared smICON_OUTGOING_TASK As Integer = -1
        Private Shared smICON_INCOMING_TASK As Integer = -1
        Private Shared smICON_OUTGOING_JOB As Integer = -1
        Private Shared smICON_INCOMING_JOB As Integer = -1
        Private Shared smICON_NEW_JOB As Integer = -1
        Private Shared smICON_TERMINATED_JOB As Integer = -1
        Private Shared smICON_INCOMING_OBJECT As Integer = -1
        Private Shared smICON_OUTGOING_OBJECT As Integer = -1
        ''' <summary>
        ''' The four warehouse-process fields split into start and confirm, and each of those has a
        ''' background form and a foreground form.
        ''' </summary>
        Private Shared smICON_WS_START_WHSE_PROC_BACKGR As Integer = -1
        Private Shared smICON_WS_START_WHSE_PROC_FOREGR As Integer = -1
        Private Shared smICON_WS_CONFIRM_WHSE_PROC_BACK As Integer = -1
        Private Shared smICON_WS_CONFIRM_WHSE_PROC_FORE As Integer = -1
        ''' <summary>
        ''' smICON_HOLD and smICON_HOLD_UNDO are declared side by side but set separately, and both
        ''' are separate from smICON_CALL_HOLD and smICON_TBH_HOLD.
        ''' </summary>
        Private Shared smICON_HOLD As Integer = -1
        Private Shared smICON_HOLD_UNDO As Integer = -1
        Private Shared smICON_ALV_VARIANTS As Integer = -1
        ''' <summary>
        ''' smICON_TE_FLAT_RATE joins the smICON_TE_ fields declared far above by name only.
        ''' </summary>
        Private Shared smICON_TE_FLAT_RATE As Integer = -1
        Private Shared smICON_BIW_SOURCE_SYS_OWN As Integer = -1
        Private Shared smICON_WORKFLOW_JOIN As Integer = -1
        Private Shared smICON_WORKFLOW_PROCESS As Integer = -1
        Private Shared smICON_BACKGROUND_JOB As Integer = -1
        Private Shared smICON_JOB_DETAIL As Integer = -1
        Private Shared smICON_SYSTEMTYPE As Integer = -1
    '%%%%%%%%%%%%%%%%%% V3.1A %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_COMPOSITE_ACTIVITYGROUP As Integer = -1
    '%%%%%%%%%%%%%%%%% V4.0 %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_TREND_DOWN        As Integer = -1
        Private Shared smICON_TREND_DECREASING  As Integer = -1
        Private Shared smICON_TREND_UNCHANGED   As Integer = -1
        Private Shared smICON_TREND_RISING      As Integer = -1
        Private Shared smICON_TREND_UP          As Integer = -1
        ''' <summary>
        ''' The status scale is alert, ok and best, with a separate field for no status.
        ''' smICON_STATUS_CRITICAL is declared elsewhere in this class and is not part of this
        ''' group.
        ''' </summary>
        Private Shared smICON_STATUS_ALERT      As Integer = -1
        Private Shared smICON_STATUS_OK         As Integer = -1
        Private Shared smICON_STATUS_BEST       As Integer = -1
        Private Shared smICON_NO_STATUS         As Integer = -1
    '%%%%%%%%%%%%%%%%% BW0 %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_DRAW_SELECT       As Integer = -1
        Private Shared smICON_DRAW_FREEHAND     As Integer = -1
        Private Shared smICON_DRAW_ARROW        As Integer = -1
        Private Shared smICON_DRAW_LINE         As Integer = -1
        Private Shared smICON_DRAW_POLYLINE     As Integer = -1
        Private Shared smICON_DRAW_ELLIPSE      As Integer = -1
        Private Shared smICON_DRAW_POLYGON      As Integer = -1
        Private Shared smICON_DRAW_RECTANGLE    As Integer = -1
        Private Shared smICON_DRAW_ANGULAR      As Integer = -1
        Private Shared smICON_DRAW_LINEAR       As Integer = -1
        Private Shared smICON_DRAW_RADIAL       As Integer = -1
        ''' <summary>
        ''' smICON_BW_EXCEPTION_MONITOR and smICON_EXCEPTION are separate from each other and from
        ''' smQDV_EXCEPTION.
        ''' </summary>
        Private Shared smICON_BW_EXCEPTION_MONITOR As Integer = -1
        Private Shared smICON_BOOKMARK As Integer = -1
        Private Shared smICON_TRANSFER_STRUCTURE_INA As Integer = -1
        Private Shared smICON_EXCEPTION As Integer = -1
        Private Shared smICON_RANKING As Integer = -1
    '%%%%%%%%%%%%%%%%% ZI BO %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_PPE_BHNODE As Integer = -1
        Private Shared smICON_PPE_AENODE As Integer = -1
        Private Shared smICON_PPE_ANODE As Integer = -1
        Private Shared smICON_PPE_CVNODE As Integer = -1
        Private Shared smICON_PPE_SNODE As Integer = -1
        Private Shared smICON_PPE_ENODE As Integer = -1
        Private Shared smICON_PPE_APNODE As Integer = -1
        Private Shared smICON_PPE_VNODE As Integer = -1
        Private Shared smICON_PPE_MODNODE As Integer = -1
        Private Shared smICON_PPE_AANODE   As Integer = -1
        Private Shared smICON_PPE_AAEXPNODE   As Integer = -1
        Private Shared smICON_PPE_OPNODE   As Integer = -1
        Private Shared smICON_PPE_ACTNODE  As Integer = -1
        Private Shared smICON_PPE_VACTNODE As Integer = -1
        Private Shared smICON_PPE_VANODE   As Integer = -1
        Private Shared smICON_PPE_LSEG  As Integer = -1
        Private Shared smICON_PPE_PLINE As Integer = -1
        Private Shared smICON_PPE_BPNODE   As Integer = -1
    '%%%%%%%%%%%%%%%%% GIS %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_GIS_BAR              As Integer = -1
        Private Shared smICON_GIS_COLOR_SHADING    As Integer = -1
        Private Shared smICON_GIS_DEMOTE           As Integer = -1
        Private Shared smICON_GIS_DOT_DENSITY      As Integer = -1
        Private Shared smICON_GIS_LAYER_PROPERTIES As Integer = -1
        Private Shared smICON_GIS_PAN              As Integer = -1
        Private Shared smICON_GIS_PIE              As Integer = -1
        Private Shared smICON_GIS_PROMOTE          As Integer = -1
        Private Shared smICON_GIS_SPATIAL_SELECT   As Integer = -1
        Private Shared smICON_GIS_SYMBOL           As Integer = -1
    '%%%%%%%%%%%%%%%%% GIS %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_CALL_ANSWER        As Integer = -1
        Private Shared smICON_CALL_ALTERNATE     As Integer = -1
        Private Shared smICON_CALL_HOLD          As Integer = -1
        Private Shared smICON_CALL_DEFLECT       As Integer = -1
        Private Shared smICON_CALL_CONSULT       As Integer = -1
        Private Shared smICON_CALL_CONFERENCE    As Integer = -1
        Private Shared smICON_CALL_BLIND_TRANSFER As Integer = -1
        Private Shared smICON_CREATE_CALLBACK    As Integer = -1
        Private Shared smICON_PROCESS_CALLBACK   As Integer = -1
    '%%%%%%%%%%%%%%%%% BIW V2.20A Add-On %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_BW_RA_SETTING_ACTIVE   As Integer = -1
        Private Shared smICON_BW_RA_SETTING_INACTIVE As Integer = -1
        Private Shared smICON_CALL_RECONNECT As Integer = -1
        Private Shared smICON_CALL_RETRIEVE As Integer = -1
        Private Shared smICON_CALL_WARM_TRANSFER As Integer = -1
    '%%%%%%%%%%%%%%%%% PPE2.2A Add-On %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_SNC_INFO   As Integer = -1
    '%%%%%%%%%%%%%%%%% HR Oil Gas %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_DELIVERY As Integer = -1
        ''' <summary>
        ''' These three smICON_PPE_ fields join the node fields declared above only by prefix.
        ''' </summary>
        Private Shared smICON_PPE_ASSY_POS   As Integer = -1
        Private Shared smICON_PPE_ASSY_HEAD   As Integer = -1
        Private Shared smICON_PPE_PARTOF_ALT_ACT   As Integer = -1
    
        Private Shared smICON_BINARY_DOCUMENT As Integer = -1
        Private Shared smICON_ANY_DOCUMENT As Integer = -1
        Private Shared smICON_OTF_DOCUMENT As Integer = -1
        ''' <summary>
        ''' Text field, field with text and simple field are three separate positions, and they are
        ''' also separate from smICON_TEXT_ACT.
        ''' </summary>
        Private Shared smICON_TEXT_FIELD As Integer = -1
        Private Shared smICON_FIELD_WITH_TEXT As Integer = -1
        Private Shared smICON_SIMPLE_FIELD As Integer = -1
        Private Shared smICON_TRANSPORT_PROPOSAL As Integer = -1
        
        ''' <summary>
        ''' The help-assistant on and off fields are independent positions. Showing the other state
        ''' means reading the other field, not changing this one.
        ''' </summary>
        Private Shared smICON_HELPASSISTENT_ON As Integer = -1
        Private Shared smICON_HELPASSISTENT_OFF As Integer = -1
        ''' <summary>
        ''' smICON_DIALGHELP and smICON_DIALOGHELPACTIV are spelled differently and are two fields.
        ''' With Option Explicit On, an assignment to a misspelt name inside a method of this class
        ''' fails to compile instead of quietly creating a new local variable and leaving the real
        ''' field at -1.
        ''' </summary>
        Private Shared smICON_DIALGHELP As Integer = -1
        Private Shared smICON_DIALOGHELPACTIV As Integer = -1
    
        Private Shared smICON_STATUS_CRITICAL As Integer = -1
        ''' <summary>
        ''' The filled, off and empty service fields are separate positions, so a display that
        ''' cycles through them reads all three.
        ''' </summary>
        Private Shared smICON_SYSTEM_SERVICE_FILLED As Integer = -1
        Private Shared smICON_SYSTEM_SERVICE_OFF As Integer = -1
        Private Shared smICON_SYSTEM_SERVICE_EMPTY As Integer = -1
    
        ''' <summary>
        ''' The consumption and procurement alternative fields are separate from
        ''' smICON_REVALUATED_CONS_ALTERNAT, which is declared further down.
        ''' </summary>
        Private Shared smICON_CONSUMPTION_ALTERNATIVE As Integer = -1
        Private Shared smICON_PROCUREMENT_ALTERNATIVE As Integer = -1
        Private Shared smICON_PROCUREMENT_PROCESS As Integer = -1
        ''' <summary>
        ''' smICON_WORKFLOW has no link to the many smICON_WORKFLOW_ fields.
        ''' </summary>
        Private Shared smICON_WORKFLOW As Integer = -1
    
        ''' <summary>
        ''' The class fields come in plain and virtual pairs for relation, LOIO and PHIO classes,
        ''' and each of the six is set on its own.
        ''' </summary>
        Private Shared smICON_DOCUMENT_MODEL_SPACE As Integer = -1
        Private Shared smICON_RELATION_CLASS As Integer = -1
        Private Shared smICON_IO_ATTRIBUTE As Integer = -1
        Private Shared smICON_VIRTUAL_RELATION_CLASS As Integer = -1
        Private Shared smICON_CLASS_CONNECTION_SPACE As Integer = -1
        Private Shared smICON_IO_PREDEFINED_VALUE As Integer = -1
        Private Shared smICON_CONTEXT_CLASS As Integer = -1
        Private Shared smICON_LOIO_CLASS As Integer = -1
        Private Shared smICON_VIRTUAL_LOIO_CLASS As Integer = -1
        Private Shared smICON_PHIO_CLASS As Integer = -1
        Private Shared smICON_VIRTUAL_PHIO_CLASS As Integer = -1
        Private Shared smICON_PARAGRAPH As Integer = -1
    
        ''' <summary>
        ''' The two content-indicator fields are independent.
        ''' </summary>
        Private Shared smICON_MC_CONTENTINDICATOR As Integer = -1
        Private Shared smICON_BSC_CONTENTINDICATOR As Integer = -1
    
        ''' <summary>
        ''' The five rating fields run from two minuses through neutral to two pluses. Like the
        ''' trend fields, they are plain positions with no built-in order.
        ''' </summary>
        Private Shared smICON_RATING_MINUSMINUS As Integer = -1
        Private Shared smICON_RATING_MINUS As Integer = -1
        Private Shared smICON_RATING_NEUTRAL As Integer = -1
        Private Shared smICON_RATING_POSITIVE As Integer = -1
        Private Shared smICON_RATING_POSITIVEPOSITIVE As Integer = -1

        ''' <summary>
        ''' smICON_WORKFLOW_WEB_ACTIVITY is separate from smICON_WORKFLOW_ACTIVITY and
        ''' smICON_ACTIVITY.
        ''' </summary>
        Private Shared smICON_WORKFLOW_WEB_ACTIVITY As Integer = -1
        Private Shared smICON_DELIVERY_NO_CONFIRMATION As Integer = -1
    
    '%%%%%%%%%%%%%%%%% Idoc Editor %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_SNAP_TO_GRID  As Integer = -1
        Private Shared smICON_GRID          As Integer = -1
        Private Shared smICON_MAIN_GRID          As Integer = -1
        ''' <summary>
        ''' smICON_TARGET_GROUP and smICON_DELIVERY_INBOUND share only their place of declaration.
        ''' </summary>
        Private Shared smICON_TARGET_GROUP  As Integer = -1
        Private Shared smICON_DELIVERY_INBOUND  As Integer = -1
    '%%%%%%%%%%%%%%%%% PPE version 3 %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_PPE_LBAL As Integer = -1
        Private Shared smICON_PPE_ENTOBJ As Integer = -1
    
    ' Test data transfer
        Private Shared smICON_PAW_TEST As Integer = -1
        Private Shared smICON_PAW_SUBTEST As Integer = -1
        Private Shared smICON_PAW_PU As Integer = -1
        Private Shared smICON_PAW_ITEM As Integer = -1
        '%%%%%%%%%%%%%%%%% FS - v3 %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
                Private Shared smICON_BUSINESS_AREA As Integer = -1
                Private Shared smICON_DATABASE_TABLE As Integer = -1
                ''' <summary>
                ''' smICON_DATABASE_TABLE and smICON_DATABASE_TABLE_INA pair a plain name with an
                ''' _INA suffix rather than using an _ACT and _INA pair.
                ''' </summary>
                Private Shared smICON_DATABASE_TABLE_INA As Integer = -1
                Private Shared smICON_CONNECTION_OBJECT As Integer = -1
                Private Shared smICON_CONTRACT_ACCOUNT As Integer = -1
                Private Shared smICON_REGISTER As Integer = -1
                Private Shared smICON_INSTALLATION As Integer = -1
    
        '%%%%%%%%%%%%%%%%% RP - New Icons %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
    
                Private Shared smICON_BORDER_TOP      As Integer = -1
                ''' <summary>
                ''' These border fields cover top, right, outside, left, bottom and inside, each as
                ''' its own position. A border picker that offers all six has to read all six names.
                ''' </summary>
                Private Shared smICON_BORDER_RIGHT    As Integer = -1
                Private Shared smICON_BORDER_OUTSIDE  As Integer = -1
                Private Shared smICON_BORDER_LEFT     As Integer = -1
                Private Shared smICON_BORDER_BOTTOM   As Integer = -1
                Private Shared smICON_BORDER_INSIDE   As Integer = -1
                ''' <summary>
                ''' Delete template and save as template are distinct from smICON_DELETE and the
                ''' save fields, so a template button needs its own assignment.
                ''' </summary>
                Private Shared smICON_DELETE_TEMPLATE As Integer = -1
                Private Shared smICON_SAVE_AS_TEMPLATE As Integer = -1
    
                Private Shared smICON_PATIENT_SMARTCARD As Integer = -1
                ''' <summary>
                ''' This field holds an image position like its neighbours. Its -1 start means
                ''' unassigned here too, and the name has no tie to that starting value.
                ''' </summary>
                Private Shared smICON_INITIAL As Integer = -1
                Private Shared smICON_GENERAL_RECIPE As Integer = -1
    
        '%%%%%%%%%%%%%%%%% Workflow AdHoc Anchor %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
                Private Shared smICON_WORKFLOW_ADHOC_ANCHOR As Integer = -1
    
        '%%%%%%%%%%%%%%%%% WTF Valuation %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_PRICE_ANALYSIS As Integer = -1
        Private Shared smICON_COST_COMPONENTS As Integer = -1
        ''' <summary>
        ''' This field and its neighbours follow the same rule as the rest of the class: one
        ''' independent Integer per icon, starting at -1.
        ''' </summary>
        Private Shared smICON_VAL_QUANTITY_STRUCTURE As Integer = -1
        Private Shared smICON_REVALUATED_CONS_ALTERNAT As Integer = -1
    
        ''' <summary>
        ''' The four package fields are independent positions.
        ''' </summary>
        Private Shared smICON_PACKAGE_QUERY As Integer = -1
        Private Shared smICON_PACKAGE_DYNAMIC As Integer = -1
        Private Shared smICON_PACKAGE_STANDARD As Integer = -1
        Private Shared smICON_PACKAGE_APPLICATION As Integer = -1
    
                ''' <summary>
                ''' The linked document and linked folder fields are separate from the plain
                ''' document and folder fields.
                ''' </summary>
                Private Shared smICON_LINKED_DOCUMENT As Integer = -1
                Private Shared smICON_CLOSED_LINKED_FOLDER As Integer = -1
                Private Shared smICON_OPEN_LINKED_FOLDER   As Integer = -1
    
                ''' <summary>
                ''' smICON_REPORT_TEMPLATE is separate from smICON_SAVE_AS_TEMPLATE and
                ''' smICON_DELETE_TEMPLATE.
                ''' </summary>
                Private Shared smICON_REPORT_TEMPLATE As Integer = -1
    
    '%%%%%%%%%%%%%%%%% FIO %%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%
        Private Shared smICON_INFOSET_ACT As Integer = -1
        Private Shared smICON_INFOSET_INA As Integer = -1
        ''' <summary>
        ''' The FML and HIER characteristic fields and smICON_KEYFIGURE_FML sit apart from the _ACT
        ''' and _INA characteristic and key-figure pairs.
        ''' </summary>
        Private Shared smICON_CHARACTERISTICS_FML As Integer = -1
        Private Shared smICON_CHARACTERISTICS_HIER As Integer = -1
        ''' <summary>
        ''' smICON_HIERARCHY_RED has no green partner, while the variable hierarchy fields come in
        ''' both green and red.
        ''' </summary>
        Private Shared smICON_HIERARCHY_RED As Integer = -1
        Private Shared smICON_HIERARCHY_VAR_GREEN As Integer = -1
        Private Shared smICON_HIERARCHY_VAR_RED As Integer = -1
        Private Shared smICON_KEYFIGURE_FML As Integer = -1
        ''' <summary>
        ''' Only six comparisons have variable fields here: equal, greater, greater-or-equal, less,
        ''' less-or-equal and interval include. Equal and interval include also have red fields.
        ''' Not-equal, interval exclude and the pattern operators have no variable field, so code
        ''' that picks a field by operator has nothing to read for them.
        ''' </summary>
        Private Shared smICON_VAR_EQUAL_GREEN As Integer = -1
        Private Shared smICON_VAR_EQUAL_RED As Integer = -1
        Private Shared smICON_VAR_GR_EQUAL_GREEN As Integer = -1
        Private Shared smICON_VAR_GREATER_GREEN As Integer = -1
        Private Shared smICON_VAR_LESS_EQUAL_GREEN As Integer = -1
        Private Shared smICON_VAR_LESS_GREEN As Integer = -1
        Private Shared smICON_VAR_INT_INCLUDE_GREEN As Integer = -1
        Private Shared smICON_VAR_INT_INCLUDE_RED As Integer = -1
        ''' <summary>
        ''' The multi-provider pair is separate from smRD_SECTION_DATAPROVIDER and smWAD_DP.
        ''' </summary>
        Private Shared smICON_MULTI_DATA_PROVIDER As Integer = -1
        Private Shared smICON_MULTI_DATA_PROVIDER_INA As Integer = -1
    
                ''' <summary>
                ''' These fields follow the same -1 start as all others in the class. They are
                ''' separate from the smICON_BIW_SOURCE_SYS fields of similar name.
                ''' </summary>
                Private Shared smICON_BW_SOURCE_SYS_DB As Integer = -1
                Private Shared smICON_BW_SOURCE_SYS_WEB As Integer = -1
                Private Shared smICON_BW_DATASOURCE As Integer = -1
                Private Shared smICON_BW_WEB_REPORT As Integer = -1
    
                ''' <summary>
                ''' The form-control fields for drop-down list, radio button and check box are image
                ''' positions only. They hold no control state.
                ''' </summary>
                Private Shared smICON_XML_DOC As Integer = -1
                Private Shared smICON_DROPDOWNLIST As Integer = -1
                Private Shared smICON_RADIOBUTTON As Integer = -1
                Private Shared smICON_CHECKBOX As Integer = -1
        ''' <summary>
        ''' smICON_GEO_CHARACTERISTIC and its _INA partner are separate from the other
        ''' characteristic fields.
        ''' </summary>
        Private Shared smICON_GEO_CHARACTERISTIC As Integer = -1
        Private Shared smICON_GEO_CHARACTERISTIC_INA As Integer = -1
   ' standard Toolbar icon indexes
        Private Shared        smTLB_STD_NEW                 As Integer = -1
        Private Shared        smTLB_STD_OPEN                As Integer = -1
        Private Shared        smTLB_STD_SAVE                As Integer = -1
        Private Shared        smTLB_STD_SAVE_AS             As Integer = -1
        ''' <summary>
        ''' Cut, copy, paste and undo each exist three times in this class: here, as smICON_SYSTEM_
        ''' fields and as smICON_SYSTEM_LOCAL_ fields. The three are never linked, so setting one
        ''' does not set the others.
        ''' </summary>
        Private Shared        smTLB_STD_CUT                 As Integer = -1
        Private Shared        smTLB_STD_COPY                As Integer = -1
        Private Shared        smTLB_STD_PASTE               As Integer = -1
        Private Shared        smTLB_STD_UNDO                As Integer = -1
        ''' <summary>
        ''' smTLB_STD_REDO is separate from smICON_SYSTEM_REDO.
        ''' </summary>
        Private Shared        smTLB_STD_REDO                As Integer = -1
        Private Shared        smTLB_STD_CHECK               As Integer = -1
        Private Shared        smTLB_STD_EXECWEB             As Integer = -1
        Private Shared        smTLB_STD_PRINTPREVIEW        As Integer = -1
    
    ' format Toolbar icon indexes
        Private Shared        smTLB_FMT_BOLD                As Integer = -1
        Private Shared        smTLB_FMT_ITALIC              As Integer = -1
        Private Shared        smTLB_FMT_UNDERLINE           As Integer = -1
        Private Shared        smTLB_FMT_ALIGN_LEFT          As Integer = -1
        Private Shared        smTLB_FMT_ALIGN_CENTER        As Integer = -1
        Private Shared        smTLB_FMT_ALIGN_RIGHT         As Integer = -1
        Private Shared        smTLB_FMT_ALIGN_TOP           As Integer = -1
        Private Shared        smTLB_FMT_ALIGN_VCENTER       As Integer = -1
        Private Shared        smTLB_FMT_ALIGN_BOTTOM        As Integer = -1
        Private Shared        smTLB_FMT_FILL_COLOR          As Integer = -1
        Private Shared        smTLB_FMT_FONT_COLOR          As Integer = -1
    
        ''' <summary>
        ''' The fields with this prefix are a separate set from the toolbar and smICON fields.
        ''' smQDV_QUERY_PROP is declared with the report-designer fields but belongs to this same
        ''' prefix.
        ''' </summary>
        Private Shared        smQDV_FILTER                  As Integer = -1
        ''' <summary>
        ''' The query view and tab view fields are separate from smICON_QUERY and smICON_OVERVIEW.
        ''' </summary>
        Private Shared        smQDV_QUERY_VIEW              As Integer = -1
        Private Shared        smQDV_TAB_VIEW                As Integer = -1
        ''' <summary>
        ''' smQDV_CELLS is separate from smRD_CELL.
        ''' </summary>
        Private Shared        smQDV_CELLS                   As Integer = -1
    
        ''' <summary>
        ''' smQDV_CONDITION and smQDV_EXCEPTION are separate from smICON_WORKFLOW_CONDITION and
        ''' smICON_EXCEPTION.
        ''' </summary>
        Private Shared        smQDV_CONDITION               As Integer = -1
        Private Shared        smQDV_EXCEPTION               As Integer = -1
        Private Shared        smQDV_PROPERTIES              As Integer = -1
        ''' <summary>
        ''' smQDV_TASKS and smQDV_DOCUMENTS are separate from smICON_TASK and smICON_DOCUMENT.
        ''' </summary>
        Private Shared        smQDV_TASKS                   As Integer = -1
        Private Shared        smQDV_MESSAGES                As Integer = -1
        Private Shared        smQDV_DOCUMENTS               As Integer = -1
    
        ''' <summary>
        ''' smQDV_REFERENCE_LIST is separate from smICON_REFERENCE_LIST.
        ''' </summary>
        Private Shared        smQDV_REFERENCE_LIST          As Integer = -1
        Private Shared        smQDV_TECH_NAMES              As Integer = -1
    
    '   misc icons
        Private Shared smMISC_PAGE_UP As Integer = -1
        Private Shared smMISC_PAGE_DOWN As Integer = -1
        ''' <summary>
        ''' smMISC_PAGE_TOP and smMISC_PAGE_BOTTOM are separate from smICON_FIRST_PAGE and
        ''' smICON_LAST_PAGE.
        ''' </summary>
        Private Shared smMISC_PAGE_TOP As Integer = -1
        Private Shared smMISC_PAGE_BOTTOM As Integer = -1
    
        ''' <summary>
        ''' The report-designer fields are spread across several groups in this class, mixed with
        ''' smTLB_STD_DELETE and the smTLB_WAD fields. The prefix, not the place of declaration, is
        ''' what groups them.
        ''' </summary>
        Private Shared        smRD_GROUP_LEVEL             As Integer = -1
        ''' <summary>
        ''' The level, detail, head and foot group fields are separate from smRD_PAGEHEADER and
        ''' smRD_PAGEFOOTER.
        ''' </summary>
        Private Shared        smRD_GROUP_DETAIL             As Integer = -1
        Private Shared        smRD_GROUP_HEAD               As Integer = -1
        Private Shared        smRD_GROUP_FOOT               As Integer = -1
        ''' <summary>
        ''' smRD_CUSTOMTEXT is separate from smRD_TEXTELEMENT.
        ''' </summary>
        Private Shared        smRD_CUSTOMTEXT               As Integer = -1
        Private Shared        smRD_FORMAT_BRUSH             As Integer = -1
        ''' <summary>
        ''' smRD_ROW and smRD_ROWPATTERN are two fields, and neither is linked to smICON_INSERT_ROW
        ''' or smICON_DELETE_ROW.
        ''' </summary>
        Private Shared        smRD_ROW              As Integer = -1
        Private Shared        smRD_ROWPATTERN           As Integer = -1
        Private Shared        smRD_COLUMN_ALIGN         As Integer = -1
        ''' <summary>
        ''' smRD_QUERYFIELD is separate from smICON_QUERY and smQDV_QUERY_VIEW.
        ''' </summary>
        Private Shared        smRD_QUERYFIELD               As Integer = -1
        Private Shared        smRD_TEXTELEMENT              As Integer = -1
        ''' <summary>
        ''' This field carries the standard-toolbar prefix but sits among the report-designer
        ''' fields. It is an ordinary position like the other smTLB_STD fields, and where it is
        ''' declared has no effect on its value.
        ''' </summary>
        Private Shared        smTLB_STD_DELETE              As Integer = -1
        Private Shared        smRD_PAGEHEADER              As Integer = -1
        Private Shared        smRD_PAGEFOOTER              As Integer = -1
        Private Shared        smRD_MERGE              As Integer = -1
        ''' <summary>
        ''' Visual Basic identifiers are not case sensitive, so this name and an upper-case
        ''' smRD_REPORT would be the same identifier. Declaring both anywhere in this class,
        ''' including another Partial part, is a duplicate-member error.
        ''' </summary>
        Private Shared        smRD_Report              As Integer = -1
        ''' <summary>
        ''' The smTLB_WAD fields sit with the report-designer fields but keep their own prefix. They
        ''' are not linked to the smWAD fields declared further on.
        ''' </summary>
        Private Shared        smTLB_WAD_HYPERLINK          As Integer = -1
        Private Shared        smTLB_WAD_LANG_DEP_TXT      As Integer = -1
        Private Shared        smTLB_WAD_IMAGE             As Integer = -1
    
        ''' <summary>
        ''' The HTML table, div, span, any-tag and XHTML fields are five separate positions, and
        ''' none of them produces markup.
        ''' </summary>
        Private Shared        smTLB_WAD_HTMLTAB          As Integer = -1
        Private Shared        smTLB_WAD_DIV                As Integer = -1
        Private Shared        smTLB_WAD_SPAN               As Integer = -1
        Private Shared        smTLB_WAD_ANYTAG            As Integer = -1
        Private Shared        smTLB_WAD_XHTML     As Integer = -1
        ''' <summary>
        ''' smTLB_WAD_OVERVIEW is separate from smICON_OVERVIEW.
        ''' </summary>
        Private Shared        smTLB_WAD_OVERVIEW     As Integer = -1
    
    ''' <summary>
    ''' The smWAD fields are a set apart from the smTLB_WAD fields, so a field with one prefix never
    ''' takes its value from a same-named field with the other.
    ''' </summary>
    Private Shared        smWAD_DP     As Integer = -1
    ''' <summary>
    ''' smWAD_NEW_DP is separate from smWAD_DP.
    ''' </summary>
    Private Shared        smWAD_NEW_DP     As Integer = -1
    ''' <summary>
    ''' smWAD_RENAME is separate from smICON_RENAME.
    ''' </summary>
    Private Shared        smWAD_RENAME     As Integer = -1
    
    Private Shared        smWAD_HELP     As Integer = -1
    ''' <summary>
    ''' smRD_CELL and smRD_BLOCK join the report-designer set here. They start unassigned and are
    ''' set only by code inside this class.
    ''' </summary>
    Private Shared smRD_CELL As Integer = -1
    ''' <summary>
    ''' smRD_BLOCK is separate from smICON_SELECT_BLOCK and smICON_DESELECT_BLOCK.
    ''' </summary>
    Private Shared        smRD_BLOCK     As Integer = -1
    ''' <summary>
    ''' smQDV_QUERY_PROP is separate from smQDV_PROPERTIES.
    ''' </summary>
    Private Shared        smQDV_QUERY_PROP     As Integer = -1
    ''' <summary>
    ''' smWAD_CHECK_SERVER is separate from smICON_CHECK and smTLB_STD_CHECK.
    ''' </summary>
    Private Shared smWAD_CHECK_SERVER As Integer = -1
    
    Private Shared smWAD_ADD_LINE As Integer = -1
    Private Shared smWAD_DELETE_LINE As Integer = -1
    
    ''' <summary>
    ''' smWAD_INFOPROVIDER is separate from smICON_MULTI_DATA_PROVIDER.
    ''' </summary>
    Private Shared smWAD_INFOPROVIDER As Integer = -1
    
    ''' <summary>
    ''' These are the last two report-designer fields. Like all the others, they stay -1 until code
    ''' in this class assigns a position.
    ''' </summary>
    Private Shared smRD_SECTION_DATAPROVIDER As Integer = -1
    ''' <summary>
    ''' smRD_COND_FORMAT is separate from smRD_FORMAT_BRUSH and from the smTLB_FMT_ fields.
    ''' </summary>
    Private Shared smRD_COND_FORMAT As Integer = -1
End Class
