Imports System.Data.SqlServerCe
Imports System.Drawing.Imaging
Imports System.Net.Sockets

Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field pair here is a 35×12 bitmap and the Graphics that draws into it. The numeric
    ''' suffix ties gfxN to picN, so drawing through gfxN changes only picN. New Bitmap(35, 12) uses
    ''' the default 32bppArgb format: 35×12 = 420 pixels, 4 bytes each, so 1680 bytes per buffer.
    ''' </summary>
    Dim pic As Bitmap = New Bitmap(35, 12)
    ''' <summary>
    ''' Field initializers run in declaration order, so picN must be declared before its gfxN. If a
    ''' pair were swapped, Graphics.FromImage would receive Nothing and throw while the form is
    ''' being constructed. The same rule holds for every pair below.
    ''' </summary>
    Dim gfx As Graphics = Graphics.FromImage(pic)

    ''' <summary>
    ''' All pairs from pic1 to pic59 share the 35×12 size of pic. Code that picks a buffer by number
    ''' can rely on that width only for suffixes 0 to 59.
    ''' </summary>
    Dim pic1 As Bitmap = New Bitmap(35, 12)
    ''' <summary>
    ''' Graphics.FromImage accepts only images whose pixel format is not indexed. The Bitmap(width,
    ''' height) overload used for every buffer here yields 32bppArgb, so each FromImage call in this
    ''' file passes that check. Switching any picN to an indexed format such as 8bppIndexed would
    ''' make the matching gfxN initializer throw while the form is being constructed.
    ''' </summary>
    Dim gfx1 As Graphics = Graphics.FromImage(pic1)

    ''' <summary>
    ''' Valid pixel coordinates in the wide buffers are x from 0 to 34 and y from 0 to 11. Bitmap
    ''' calls such as SetPixel or GetPixel throw ArgumentOutOfRangeException outside that range, so
    ''' pic2.SetPixel(35, 0, c) fails. Drawing through gfx2 is clipped instead: a 10-pixel-wide fill
    ''' starting at x = 30 paints only columns 30 to 34 and raises no error.
    ''' </summary>
    Dim pic2 As Bitmap = New Bitmap(35, 12)
    ''' <summary>
    ''' gfx2 renders straight into pic2's pixel memory, so pic2 must not be disposed while gfx2 is
    ''' still in use. The same ownership holds for every pair in this class.
    ''' </summary>
    Dim gfx2 As Graphics = Graphics.FromImage(pic2)

    Dim pic3 As Bitmap = New Bitmap(35, 12)
    Dim gfx3 As Graphics = Graphics.FromImage(pic3)

    Dim pic4 As Bitmap = New Bitmap(35, 12)
    Dim gfx4 As Graphics = Graphics.FromImage(pic4)

    Dim pic5 As Bitmap = New Bitmap(35, 12)
    Dim gfx5 As Graphics = Graphics.FromImage(pic5)

    Dim pic6 As Bitmap = New Bitmap(35, 12)
    Dim gfx6 As Graphics = Graphics.FromImage(pic6)

    ''' <summary>
    ''' Suppose a wide buffer such as pic7 is read through LockBits in its own 32bppArgb format.
    ''' Each row is then 35 × 4 = 140 bytes. Because 140 is already a multiple of 4, Stride carries
    ''' no padding, and 12 rows × 140 = 1680 bytes, which matches the stated buffer size.
    ''' </summary>
    Dim pic7 As Bitmap = New Bitmap(35, 12)
    Dim gfx7 As Graphics = Graphics.FromImage(pic7)

    Dim pic8 As Bitmap = New Bitmap(35, 12)
    Dim gfx8 As Graphics = Graphics.FromImage(pic8)

    Dim pic9 As Bitmap = New Bitmap(35, 12)
    Dim gfx9 As Graphics = Graphics.FromImage(pic9)

    Dim pic10 As Bitmap = New Bitmap(35, 12)
    Dim gfx10 As Graphics = Graphics.FromImage(pic10)

    Dim pic11 As Bitmap = New Bitmap(35, 12)
    Dim gfx11 As Graphics = Graphics.FromImage(pic11)

    ''' <summary>
    ''' In a locked wide buffer, the byte offset of pixel (x, y) is y × 140 + x × 4. For the
    ''' bottom-right pixel (34, 11) that is 1540 + 136 = 1676. Its four bytes end at 1680, the last
    ''' byte of the buffer.
    ''' </summary>
    Dim pic12 As Bitmap = New Bitmap(35, 12)
    Dim gfx12 As Graphics = Graphics.FromImage(pic12)

    Dim pic13 As Bitmap = New Bitmap(35, 12)
    Dim gfx13 As Graphics = Graphics.FromImage(pic13)

    Dim pic14 As Bitmap = New Bitmap(35, 12)
    Dim gfx14 As Graphics = Graphics.FromImage(pic14)

    Dim pic15 As Bitmap = New Bitmap(35, 12)
    Dim gfx15 As Graphics = Graphics.FromImage(pic15)

    Dim pic16 As Bitmap = New Bitmap(35, 12)
    Dim gfx16 As Graphics = Graphics.FromImage(pic16)

    Dim pic17 As Bitmap = New Bitmap(35, 12)
    Dim gfx17 As Graphics = Graphics.FromImage(pic17)

    Dim pic18 As Bitmap = New Bitmap(35, 12)
    Dim gfx18 As Graphics = Graphics.FromImage(pic18)

    Dim pic19 As Bitmap = New Bitmap(35, 12)
    Dim gfx19 As Graphics = Graphics.FromImage(pic19)

    ''' <summary>
    ''' In 32bppArgb memory each pixel is one little-endian 32-bit value, so the four bytes at a
    ''' pixel's offset come in the order blue, green, red, alpha. Code that moves raw bytes between
    ''' these buffers and Color values has to keep that order.
    ''' </summary>
    Dim pic20 As Bitmap = New Bitmap(35, 12)
    Dim gfx20 As Graphics = Graphics.FromImage(pic20)

    Dim pic21 As Bitmap = New Bitmap(35, 12)
    Dim gfx21 As Graphics = Graphics.FromImage(pic21)

    Dim pic22 As Bitmap = New Bitmap(35, 12)
    Dim gfx22 As Graphics = Graphics.FromImage(pic22)

    Dim pic23 As Bitmap = New Bitmap(35, 12)
    Dim gfx23 As Graphics = Graphics.FromImage(pic23)

    Dim pic24 As Bitmap = New Bitmap(35, 12)
    Dim gfx24 As Graphics = Graphics.FromImage(pic24)

    Dim pic25 As Bitmap = New Bitmap(35, 12)
    Dim gfx25 As Graphics = Graphics.FromImage(pic25)

    Dim pic26 As Bitmap = New Bitmap(35, 12)
    Dim gfx26 As Graphics = Graphics.FromImage(pic26)

    Dim pic27 As Bitmap = New Bitmap(35, 12)
    Dim gfx27 As Graphics = Graphics.FromImage(pic27)

    Dim pic28 As Bitmap = New Bitmap(35, 12)
    Dim gfx28 As Graphics = Graphics.FromImage(pic28)

    Dim pic29 As Bitmap = New Bitmap(35, 12)
    Dim gfx29 As Graphics = Graphics.FromImage(pic29)

    ''' <summary>
    ''' Suffixes 0 to 29, declared above this line, are 30 wide buffers. That is 30 × 1680 = 50400
    ''' bytes of pixel data allocated before pic30 is created.
    ''' </summary>
    Dim pic30 As Bitmap = New Bitmap(35, 12)
    Dim gfx30 As Graphics = Graphics.FromImage(pic30)

    Dim pic31 As Bitmap = New Bitmap(35, 12)
    Dim gfx31 As Graphics = Graphics.FromImage(pic31)

    Dim pic32 As Bitmap = New Bitmap(35, 12)
    Dim gfx32 As Graphics = Graphics.FromImage(pic32)

    Dim pic33 As Bitmap = New Bitmap(35, 12)
    Dim gfx33 As Graphics = Graphics.FromImage(pic33)

    Dim pic34 As Bitmap = New Bitmap(35, 12)
    Dim gfx34 As Graphics = Graphics.FromImage(pic34)

    Dim pic35 As Bitmap = New Bitmap(35, 12)
    Dim gfx35 As Graphics = Graphics.FromImage(pic35)

    Dim pic36 As Bitmap = New Bitmap(35, 12)
    Dim gfx36 As Graphics = Graphics.FromImage(pic36)

    Dim pic37 As Bitmap = New Bitmap(35, 12)
    Dim gfx37 As Graphics = Graphics.FromImage(pic37)

    ''' <summary>
    ''' GDI+ objects are meant for one thread at a time. pic38 and gfx38 must not be drawn, read or
    ''' locked from two threads at once. While pic38 is held by LockBits, drawing into it through
    ''' gfx38 fails until UnlockBits is called.
    ''' </summary>
    Dim pic38 As Bitmap = New Bitmap(35, 12)
    Dim gfx38 As Graphics = Graphics.FromImage(pic38)

    Dim pic39 As Bitmap = New Bitmap(35, 12)
    Dim gfx39 As Graphics = Graphics.FromImage(pic39)

    Dim pic40 As Bitmap = New Bitmap(35, 12)
    Dim gfx40 As Graphics = Graphics.FromImage(pic40)

    Dim pic41 As Bitmap = New Bitmap(35, 12)
    ''' <summary>
    ''' Drawing through gfx41 writes only into pic41's pixel memory. The change becomes visible only
    ''' when something paints pic41 again.
    ''' </summary>
    Dim gfx41 As Graphics = Graphics.FromImage(pic41)

    Dim pic42 As Bitmap = New Bitmap(35, 12)
    Dim gfx42 As Graphics = Graphics.FromImage(pic42)

    Dim pic43 As Bitmap = New Bitmap(35, 12)
    Dim gfx43 As Graphics = Graphics.FromImage(pic43)

    Dim pic44 As Bitmap = New Bitmap(35, 12)
    Dim gfx44 As Graphics = Graphics.FromImage(pic44)

    Dim pic45 As Bitmap = New Bitmap(35, 12)
    Dim gfx45 As Graphics = Graphics.FromImage(pic45)

    Dim pic46 As Bitmap = New Bitmap(35, 12)
    Dim gfx46 As Graphics = Graphics.FromImage(pic46)

    Dim pic47 As Bitmap = New Bitmap(35, 12)
    Dim gfx47 As Graphics = Graphics.FromImage(pic47)

    Dim pic48 As Bitmap = New Bitmap(35, 12)
    Dim gfx48 As Graphics = Graphics.FromImage(pic48)

    ''' <summary>
    ''' Clear on a Graphics such as gfx49 sets all 420 pixels of its bitmap, alpha included.
    ''' Clearing with Color.Transparent therefore resets the buffer. Filling with a transparent
    ''' brush under the default SourceOver compositing leaves the old content unchanged.
    ''' </summary>
    Dim pic49 As Bitmap = New Bitmap(35, 12)
    Dim gfx49 As Graphics = Graphics.FromImage(pic49)

    Dim pic50 As Bitmap = New Bitmap(35, 12)
    Dim gfx50 As Graphics = Graphics.FromImage(pic50)

    Dim pic51 As Bitmap = New Bitmap(35, 12)
    Dim gfx51 As Graphics = Graphics.FromImage(pic51)

    Dim pic52 As Bitmap = New Bitmap(35, 12)
    Dim gfx52 As Graphics = Graphics.FromImage(pic52)

    Dim pic53 As Bitmap = New Bitmap(35, 12)
    Dim gfx53 As Graphics = Graphics.FromImage(pic53)

    Dim pic54 As Bitmap = New Bitmap(35, 12)
    Dim gfx54 As Graphics = Graphics.FromImage(pic54)

    Dim pic55 As Bitmap = New Bitmap(35, 12)
    Dim gfx55 As Graphics = Graphics.FromImage(pic55)

    Dim pic56 As Bitmap = New Bitmap(35, 12)
    Dim gfx56 As Graphics = Graphics.FromImage(pic56)

    Dim pic57 As Bitmap = New Bitmap(35, 12)
    Dim gfx57 As Graphics = Graphics.FromImage(pic57)

    Dim pic58 As Bitmap = New Bitmap(35, 12)
    ''' <summary>
    ''' Each gfxN is created once and kept as a field, so state set on it persists between uses.
    ''' Examples are a transform from TranslateTransform, a clip region or a smoothing mode. A
    ''' change made on gfx58 affects every later drawing through gfx58 and never any other pair.
    ''' </summary>
    Dim gfx58 As Graphics = Graphics.FromImage(pic58)

    ''' <summary>
    ''' pic59 is the last 35-pixel-wide buffer, so there are 60 of that width (suffixes 0 to 59).
    ''' </summary>
    Dim pic59 As Bitmap = New Bitmap(35, 12)
    ''' <summary>
    ''' gfx59 is the last Graphics with a 35-pixel drawing area, and its right-most column is x =
    ''' 34. A loop over suffixes that assumes one fixed width gives correct sizes only while it
    ''' stays at 59 or below.
    ''' </summary>
    Dim gfx59 As Graphics = Graphics.FromImage(pic59)

    ''' <summary>
    ''' From pic60 on, the width drops to 33 while the height stays 12. Anything that sizes, copies
    ''' or places these images by number has to switch widths at suffix 60. Each narrow buffer is
    ''' 33×12 = 396 pixels, or 1584 bytes at 4 bytes per pixel.
    ''' </summary>
    Dim pic60 As Bitmap = New Bitmap(33, 12)
    ''' <summary>
    ''' gfx60 and every later Graphics can only draw within a 33-pixel width. Content laid out for
    ''' the 35-pixel buffers is clipped by 2 pixels on the right here.
    ''' </summary>
    Dim gfx60 As Graphics = Graphics.FromImage(pic60)

    ''' <summary>
    ''' Suppose the buffers are laid end to end by suffix. Buffer n then starts at x = 35 × n for n
    ''' up to 59, and at x = 2100 + 33 × (n − 60) from 60 on, where 2100 = 60 × 35. For pic61 that
    ''' gives 2100 + 33 = 2133. The whole strip ends at 2100 + 135 × 33 = 6555 pixels.
    ''' </summary>
    Dim pic61 As Bitmap = New Bitmap(33, 12)
    Dim gfx61 As Graphics = Graphics.FromImage(pic61)

    ''' <summary>
    ''' A narrow buffer such as pic62 has rows of 33 × 4 = 132 bytes, again a multiple of 4. Its
    ''' Stride is therefore 132, and pixel (x, y) sits at y × 132 + x × 4. The last pixel, (32, 11),
    ''' starts at 1452 + 128 = 1580 and ends at 1584.
    ''' </summary>
    Dim pic62 As Bitmap = New Bitmap(33, 12)
    Dim gfx62 As Graphics = Graphics.FromImage(pic62)

    Dim pic63 As Bitmap = New Bitmap(33, 12)
    Dim gfx63 As Graphics = Graphics.FromImage(pic63)

    Dim pic64 As Bitmap = New Bitmap(33, 12)
    Dim gfx64 As Graphics = Graphics.FromImage(pic64)

    Dim pic65 As Bitmap = New Bitmap(33, 12)
    Dim gfx65 As Graphics = Graphics.FromImage(pic65)

    Dim pic66 As Bitmap = New Bitmap(33, 12)
    Dim gfx66 As Graphics = Graphics.FromImage(pic66)

    Dim pic67 As Bitmap = New Bitmap(33, 12)
    Dim gfx67 As Graphics = Graphics.FromImage(pic67)

    Dim pic68 As Bitmap = New Bitmap(33, 12)
    Dim gfx68 As Graphics = Graphics.FromImage(pic68)

    Dim pic69 As Bitmap = New Bitmap(33, 12)
    Dim gfx69 As Graphics = Graphics.FromImage(pic69)

    Dim pic70 As Bitmap = New Bitmap(33, 12)
    Dim gfx70 As Graphics = Graphics.FromImage(pic70)

    Dim pic71 As Bitmap = New Bitmap(33, 12)
    Dim gfx71 As Graphics = Graphics.FromImage(pic71)

    Dim pic72 As Bitmap = New Bitmap(33, 12)
    Dim gfx72 As Graphics = Graphics.FromImage(pic72)

    Dim pic73 As Bitmap = New Bitmap(33, 12)
    Dim gfx73 As Graphics = Graphics.FromImage(pic73)

    Dim pic74 As Bitmap = New Bitmap(33, 12)
    Dim gfx74 As Graphics = Graphics.FromImage(pic74)

    Dim pic75 As Bitmap = New Bitmap(33, 12)
    Dim gfx75 As Graphics = Graphics.FromImage(pic75)

    Dim pic76 As Bitmap = New Bitmap(33, 12)
    Dim gfx76 As Graphics = Graphics.FromImage(pic76)

    Dim pic77 As Bitmap = New Bitmap(33, 12)
    Dim gfx77 As Graphics = Graphics.FromImage(pic77)

    Dim pic78 As Bitmap = New Bitmap(33, 12)
    Dim gfx78 As Graphics = Graphics.FromImage(pic78)

    Dim pic79 As Bitmap = New Bitmap(33, 12)
    Dim gfx79 As Graphics = Graphics.FromImage(pic79)

    ''' <summary>
    ''' Within the narrow group, a suffix n maps to the zero-based position n − 60. So pic80 is at
    ''' position 20, and suffixes 60 to 79 (20 buffers) come before it.
    ''' </summary>
    Dim pic80 As Bitmap = New Bitmap(33, 12)
    Dim gfx80 As Graphics = Graphics.FromImage(pic80)

    Dim pic81 As Bitmap = New Bitmap(33, 12)
    Dim gfx81 As Graphics = Graphics.FromImage(pic81)

    Dim pic82 As Bitmap = New Bitmap(33, 12)
    Dim gfx82 As Graphics = Graphics.FromImage(pic82)

    Dim pic83 As Bitmap = New Bitmap(33, 12)
    Dim gfx83 As Graphics = Graphics.FromImage(pic83)

    Dim pic84 As Bitmap = New Bitmap(33, 12)
    Dim gfx84 As Graphics = Graphics.FromImage(pic84)

    Dim pic85 As Bitmap = New Bitmap(33, 12)
    Dim gfx85 As Graphics = Graphics.FromImage(pic85)

    Dim pic86 As Bitmap = New Bitmap(33, 12)
    Dim gfx86 As Graphics = Graphics.FromImage(pic86)

    Dim pic87 As Bitmap = New Bitmap(33, 12)
    Dim gfx87 As Graphics = Graphics.FromImage(pic87)

    Dim pic88 As Bitmap = New Bitmap(33, 12)
    Dim gfx88 As Graphics = Graphics.FromImage(pic88)

    Dim pic89 As Bitmap = New Bitmap(33, 12)
    Dim gfx89 As Graphics = Graphics.FromImage(pic89)

    Dim pic90 As Bitmap = New Bitmap(33, 12)
    Dim gfx90 As Graphics = Graphics.FromImage(pic90)

    Dim pic91 As Bitmap = New Bitmap(33, 12)
    Dim gfx91 As Graphics = Graphics.FromImage(pic91)

    Dim pic92 As Bitmap = New Bitmap(33, 12)
    Dim gfx92 As Graphics = Graphics.FromImage(pic92)

    Dim pic93 As Bitmap = New Bitmap(33, 12)
    Dim gfx93 As Graphics = Graphics.FromImage(pic93)

    Dim pic94 As Bitmap = New Bitmap(33, 12)
    Dim gfx94 As Graphics = Graphics.FromImage(pic94)

    Dim pic95 As Bitmap = New Bitmap(33, 12)
    Dim gfx95 As Graphics = Graphics.FromImage(pic95)

    Dim pic96 As Bitmap = New Bitmap(33, 12)
    Dim gfx96 As Graphics = Graphics.FromImage(pic96)

    Dim pic97 As Bitmap = New Bitmap(33, 12)
    Dim gfx97 As Graphics = Graphics.FromImage(pic97)

    Dim pic98 As Bitmap = New Bitmap(33, 12)
    Dim gfx98 As Graphics = Graphics.FromImage(pic98)

    Dim pic99 As Bitmap = New Bitmap(33, 12)
    Dim gfx99 As Graphics = Graphics.FromImage(pic99)

    ''' <summary>
    ''' Before pic100, suffixes 0 to 99 hold 60 wide and 40 narrow buffers. That totals 100800 + 40
    ''' × 1584 = 100800 + 63360 = 164160 bytes of pixel data.
    ''' </summary>
    Dim pic100 As Bitmap = New Bitmap(33, 12)
    Dim gfx100 As Graphics = Graphics.FromImage(pic100)

    Dim pic101 As Bitmap = New Bitmap(33, 12)
    Dim gfx101 As Graphics = Graphics.FromImage(pic101)

    Dim pic102 As Bitmap = New Bitmap(33, 12)
    Dim gfx102 As Graphics = Graphics.FromImage(pic102)

    Dim pic103 As Bitmap = New Bitmap(33, 12)
    Dim gfx103 As Graphics = Graphics.FromImage(pic103)

    Dim pic104 As Bitmap = New Bitmap(33, 12)
    Dim gfx104 As Graphics = Graphics.FromImage(pic104)

    Dim pic105 As Bitmap = New Bitmap(33, 12)
    Dim gfx105 As Graphics = Graphics.FromImage(pic105)

    Dim pic106 As Bitmap = New Bitmap(33, 12)
    Dim gfx106 As Graphics = Graphics.FromImage(pic106)

    Dim pic107 As Bitmap = New Bitmap(33, 12)
    Dim gfx107 As Graphics = Graphics.FromImage(pic107)

    Dim pic108 As Bitmap = New Bitmap(33, 12)
    Dim gfx108 As Graphics = Graphics.FromImage(pic108)

    Dim pic109 As Bitmap = New Bitmap(33, 12)
    Dim gfx109 As Graphics = Graphics.FromImage(pic109)

    Dim pic110 As Bitmap = New Bitmap(33, 12)
    Dim gfx110 As Graphics = Graphics.FromImage(pic110)

    Dim pic111 As Bitmap = New Bitmap(33, 12)
    Dim gfx111 As Graphics = Graphics.FromImage(pic111)

    Dim pic112 As Bitmap = New Bitmap(33, 12)
    Dim gfx112 As Graphics = Graphics.FromImage(pic112)

    Dim pic113 As Bitmap = New Bitmap(33, 12)
    Dim gfx113 As Graphics = Graphics.FromImage(pic113)

    Dim pic114 As Bitmap = New Bitmap(33, 12)
    Dim gfx114 As Graphics = Graphics.FromImage(pic114)

    Dim pic115 As Bitmap = New Bitmap(33, 12)
    Dim gfx115 As Graphics = Graphics.FromImage(pic115)

    Dim pic116 As Bitmap = New Bitmap(33, 12)
    Dim gfx116 As Graphics = Graphics.FromImage(pic116)

    Dim pic117 As Bitmap = New Bitmap(33, 12)
    Dim gfx117 As Graphics = Graphics.FromImage(pic117)

    Dim pic118 As Bitmap = New Bitmap(33, 12)
    Dim gfx118 As Graphics = Graphics.FromImage(pic118)

    Dim pic119 As Bitmap = New Bitmap(33, 12)
    Dim gfx119 As Graphics = Graphics.FromImage(pic119)

    ''' <summary>
    ''' The Width and Height properties of each bitmap state its real size, so code can read them
    ''' instead of inferring the size from the suffix. For pic120 they return 33 and 12, while pic59
    ''' returns 35 and 12.
    ''' </summary>
    Dim pic120 As Bitmap = New Bitmap(33, 12)
    Dim gfx120 As Graphics = Graphics.FromImage(pic120)

    Dim pic121 As Bitmap = New Bitmap(33, 12)
    Dim gfx121 As Graphics = Graphics.FromImage(pic121)

    Dim pic122 As Bitmap = New Bitmap(33, 12)
    Dim gfx122 As Graphics = Graphics.FromImage(pic122)

    Dim pic123 As Bitmap = New Bitmap(33, 12)
    Dim gfx123 As Graphics = Graphics.FromImage(pic123)

    Dim pic124 As Bitmap = New Bitmap(33, 12)
    Dim gfx124 As Graphics = Graphics.FromImage(pic124)

    Dim pic125 As Bitmap = New Bitmap(33, 12)
    Dim gfx125 As Graphics = Graphics.FromImage(pic125)

    Dim pic126 As Bitmap = New Bitmap(33, 12)
    Dim gfx126 As Graphics = Graphics.FromImage(pic126)

    Dim pic127 As Bitmap = New Bitmap(33, 12)
    Dim gfx127 As Graphics = Graphics.FromImage(pic127)

    Dim pic128 As Bitmap = New Bitmap(33, 12)
    Dim gfx128 As Graphics = Graphics.FromImage(pic128)

    Dim pic129 As Bitmap = New Bitmap(33, 12)
    Dim gfx129 As Graphics = Graphics.FromImage(pic129)

    ''' <summary>
    ''' Through suffix 129 the narrow group holds 70 buffers: 70 × 1584 = 110880 bytes. Added to the
    ''' 100800 bytes of the wide group, that makes 211680 bytes before pic130 is created.
    ''' </summary>
    Dim pic130 As Bitmap = New Bitmap(33, 12)
    Dim gfx130 As Graphics = Graphics.FromImage(pic130)

    Dim pic131 As Bitmap = New Bitmap(33, 12)
    Dim gfx131 As Graphics = Graphics.FromImage(pic131)

    Dim pic132 As Bitmap = New Bitmap(33, 12)
    Dim gfx132 As Graphics = Graphics.FromImage(pic132)

    Dim pic133 As Bitmap = New Bitmap(33, 12)
    Dim gfx133 As Graphics = Graphics.FromImage(pic133)

    Dim pic134 As Bitmap = New Bitmap(33, 12)
    Dim gfx134 As Graphics = Graphics.FromImage(pic134)

    Dim pic135 As Bitmap = New Bitmap(33, 12)
    Dim gfx135 As Graphics = Graphics.FromImage(pic135)

    Dim pic136 As Bitmap = New Bitmap(33, 12)
    Dim gfx136 As Graphics = Graphics.FromImage(pic136)

    Dim pic137 As Bitmap = New Bitmap(33, 12)
    Dim gfx137 As Graphics = Graphics.FromImage(pic137)

    Dim pic138 As Bitmap = New Bitmap(33, 12)
    Dim gfx138 As Graphics = Graphics.FromImage(pic138)

    Dim pic139 As Bitmap = New Bitmap(33, 12)
    Dim gfx139 As Graphics = Graphics.FromImage(pic139)

    Dim pic140 As Bitmap = New Bitmap(33, 12)
    Dim gfx140 As Graphics = Graphics.FromImage(pic140)

    Dim pic141 As Bitmap = New Bitmap(33, 12)
    Dim gfx141 As Graphics = Graphics.FromImage(pic141)

    Dim pic142 As Bitmap = New Bitmap(33, 12)
    Dim gfx142 As Graphics = Graphics.FromImage(pic142)

    Dim pic143 As Bitmap = New Bitmap(33, 12)
    Dim gfx143 As Graphics = Graphics.FromImage(pic143)

    Dim pic144 As Bitmap = New Bitmap(33, 12)
    Dim gfx144 As Graphics = Graphics.FromImage(pic144)

    Dim pic145 As Bitmap = New Bitmap(33, 12)
    Dim gfx145 As Graphics = Graphics.FromImage(pic145)

    Dim pic146 As Bitmap = New Bitmap(33, 12)
    Dim gfx146 As Graphics = Graphics.FromImage(pic146)

    Dim pic147 As Bitmap = New Bitmap(33, 12)
    Dim gfx147 As Graphics = Graphics.FromImage(pic147)

    Dim pic148 As Bitmap = New Bitmap(33, 12)
    Dim gfx148 As Graphics = Graphics.FromImage(pic148)

    Dim pic149 As Bitmap = New Bitmap(33, 12)
    Dim gfx149 As Graphics = Graphics.FromImage(pic149)

    Dim pic150 As Bitmap = New Bitmap(33, 12)
    Dim gfx150 As Graphics = Graphics.FromImage(pic150)

    Dim pic151 As Bitmap = New Bitmap(33, 12)
    Dim gfx151 As Graphics = Graphics.FromImage(pic151)

    Dim pic152 As Bitmap = New Bitmap(33, 12)
    Dim gfx152 As Graphics = Graphics.FromImage(pic152)

    Dim pic153 As Bitmap = New Bitmap(33, 12)
    Dim gfx153 As Graphics = Graphics.FromImage(pic153)

    Dim pic154 As Bitmap = New Bitmap(33, 12)
    Dim gfx154 As Graphics = Graphics.FromImage(pic154)

    Dim pic155 As Bitmap = New Bitmap(33, 12)
    Dim gfx155 As Graphics = Graphics.FromImage(pic155)

    Dim pic156 As Bitmap = New Bitmap(33, 12)
    Dim gfx156 As Graphics = Graphics.FromImage(pic156)

    Dim pic157 As Bitmap = New Bitmap(33, 12)
    Dim gfx157 As Graphics = Graphics.FromImage(pic157)

    Dim pic158 As Bitmap = New Bitmap(33, 12)
    Dim gfx158 As Graphics = Graphics.FromImage(pic158)

    Dim pic159 As Bitmap = New Bitmap(33, 12)
    Dim gfx159 As Graphics = Graphics.FromImage(pic159)

    ''' <summary>
    ''' Before pic160 the narrow group has 100 buffers, suffixes 60 to 159. That is 158400 bytes,
    ''' for a running total of 259200 with the wide group.
    ''' </summary>
    Dim pic160 As Bitmap = New Bitmap(33, 12)
    Dim gfx160 As Graphics = Graphics.FromImage(pic160)

    Dim pic161 As Bitmap = New Bitmap(33, 12)
    Dim gfx161 As Graphics = Graphics.FromImage(pic161)

    Dim pic162 As Bitmap = New Bitmap(33, 12)
    Dim gfx162 As Graphics = Graphics.FromImage(pic162)

    Dim pic163 As Bitmap = New Bitmap(33, 12)
    Dim gfx163 As Graphics = Graphics.FromImage(pic163)

    Dim pic164 As Bitmap = New Bitmap(33, 12)
    Dim gfx164 As Graphics = Graphics.FromImage(pic164)

    Dim pic165 As Bitmap = New Bitmap(33, 12)
    Dim gfx165 As Graphics = Graphics.FromImage(pic165)

    Dim pic166 As Bitmap = New Bitmap(33, 12)
    Dim gfx166 As Graphics = Graphics.FromImage(pic166)

    Dim pic167 As Bitmap = New Bitmap(33, 12)
    Dim gfx167 As Graphics = Graphics.FromImage(pic167)

    Dim pic168 As Bitmap = New Bitmap(33, 12)
    Dim gfx168 As Graphics = Graphics.FromImage(pic168)

    Dim pic169 As Bitmap = New Bitmap(33, 12)
    Dim gfx169 As Graphics = Graphics.FromImage(pic169)

    ''' <summary>
    ''' Through suffix 169 there are 110 narrow buffers: 110 × 1584 = 174240 bytes. With the wide
    ''' group that gives 275040 bytes before pic170.
    ''' </summary>
    Dim pic170 As Bitmap = New Bitmap(33, 12)
    Dim gfx170 As Graphics = Graphics.FromImage(pic170)

    Dim pic171 As Bitmap = New Bitmap(33, 12)
    Dim gfx171 As Graphics = Graphics.FromImage(pic171)

    Dim pic172 As Bitmap = New Bitmap(33, 12)
    Dim gfx172 As Graphics = Graphics.FromImage(pic172)

    Dim pic173 As Bitmap = New Bitmap(33, 12)
    Dim gfx173 As Graphics = Graphics.FromImage(pic173)

    Dim pic174 As Bitmap = New Bitmap(33, 12)
    Dim gfx174 As Graphics = Graphics.FromImage(pic174)

    Dim pic175 As Bitmap = New Bitmap(33, 12)
    Dim gfx175 As Graphics = Graphics.FromImage(pic175)

    Dim pic176 As Bitmap = New Bitmap(33, 12)
    Dim gfx176 As Graphics = Graphics.FromImage(pic176)

    Dim pic177 As Bitmap = New Bitmap(33, 12)
    Dim gfx177 As Graphics = Graphics.FromImage(pic177)

    Dim pic178 As Bitmap = New Bitmap(33, 12)
    Dim gfx178 As Graphics = Graphics.FromImage(pic178)

    Dim pic179 As Bitmap = New Bitmap(33, 12)
    Dim gfx179 As Graphics = Graphics.FromImage(pic179)

    ''' <summary>
    ''' Copying one buffer into another with DrawImage through the target's Graphics follows that
    ''' Graphics' compositing mode. Under the default SourceOver, transparent source pixels leave
    ''' the target unchanged. A full replacement of, for example, pic180's content therefore needs
    ''' gfx180.Clear first, or CompositingMode set to SourceCopy. A 35-pixel source drawn here also
    ''' loses its two right-most columns.
    ''' </summary>
    Dim pic180 As Bitmap = New Bitmap(33, 12)
    Dim gfx180 As Graphics = Graphics.FromImage(pic180)

    Dim pic181 As Bitmap = New Bitmap(33, 12)
    Dim gfx181 As Graphics = Graphics.FromImage(pic181)

    Dim pic182 As Bitmap = New Bitmap(33, 12)
    Dim gfx182 As Graphics = Graphics.FromImage(pic182)

    Dim pic183 As Bitmap = New Bitmap(33, 12)
    Dim gfx183 As Graphics = Graphics.FromImage(pic183)

    Dim pic184 As Bitmap = New Bitmap(33, 12)
    Dim gfx184 As Graphics = Graphics.FromImage(pic184)

    Dim pic185 As Bitmap = New Bitmap(33, 12)
    Dim gfx185 As Graphics = Graphics.FromImage(pic185)

    Dim pic186 As Bitmap = New Bitmap(33, 12)
    Dim gfx186 As Graphics = Graphics.FromImage(pic186)

    Dim pic187 As Bitmap = New Bitmap(33, 12)
    Dim gfx187 As Graphics = Graphics.FromImage(pic187)

    Dim pic188 As Bitmap = New Bitmap(33, 12)
    Dim gfx188 As Graphics = Graphics.FromImage(pic188)

    Dim pic189 As Bitmap = New Bitmap(33, 12)
    Dim gfx189 As Graphics = Graphics.FromImage(pic189)

    Dim pic190 As Bitmap = New Bitmap(33, 12)
    Dim gfx190 As Graphics = Graphics.FromImage(pic190)

    Dim pic191 As Bitmap = New Bitmap(33, 12)
    Dim gfx191 As Graphics = Graphics.FromImage(pic191)

    Dim pic192 As Bitmap = New Bitmap(33, 12)
    Dim gfx192 As Graphics = Graphics.FromImage(pic192)

    ''' <summary>
    ''' Through suffix 193 the narrow group holds 134 buffers: 134 × 1584 = 212256 bytes. That makes
    ''' 313056 bytes in all before the final pic194.
    ''' </summary>
    Dim pic193 As Bitmap = New Bitmap(33, 12)
    Dim gfx193 As Graphics = Graphics.FromImage(pic193)

    ''' <summary>
    ''' pic194 is the last buffer, so there are 135 of the 33-pixel width (suffixes 60 to 194) and
    ''' 195 pairs in all. Pixel memory held while the form lives is 60×1680 + 135×1584 = 100800 +
    ''' 213840 = 314640 bytes. Each pair also holds one Graphics object.
    ''' </summary>
    Dim pic194 As Bitmap = New Bitmap(33, 12)
    ''' <summary>
    ''' gfx194 is the last Graphics field, so valid suffixes run from 0 to 194. The bare names pic
    ''' and gfx stand for suffix 0. A name built from a suffix above 194 refers to no field in this
    ''' class.
    ''' </summary>
    Dim gfx194 As Graphics = Graphics.FromImage(pic194)

    ''' <summary>
    ''' Visual Basic runs the field initializers above after the base Form constructor and before
    ''' this body. That means all 195 bitmaps and their Graphics objects already exist when
    ''' InitializeComponent builds the controls. If any Bitmap or Graphics creation throws, for
    ''' example when memory runs out, the exception leaves this constructor and no Form21 instance
    ''' is returned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
