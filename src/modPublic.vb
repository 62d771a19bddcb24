''' <summary>
''' Holds fixed limits and address offsets for several device families. Most families list their
''' valid address, channel or value ranges first, then base offsets, then inclusive word bounds.
''' Each pair of word bounds follows from a family's offset plus its address or value range. The
''' bounds are written as literals rather than computed, so changing an offset or a range means
''' updating the matching bounds by hand to keep them consistent.
''' </summary>
Module modPublic

    'MCPXT module constants
    Public Const MCPXT_MINADD As Integer = 1
    Public Const MCPXT_MAXADD As Integer = 127
    Public Const MCPXT_MINCH As Integer = 1
    Public Const MCPXT_MAXCH As Integer = 4
    Public Const MCPXT_MINV As Integer = 1
    Public Const MCPXT_MAXV As Integer = 2032
    Public Const MCPXT_MINR As Integer = 0
    Public Const MCPXT_MAXR As Integer = 1023
    Public Const MCPXT_MINC As Integer = 0
    Public Const MCPXT_MAXC As Integer = 1023
    'offsets
    Public Const MCPXT_OFFSET_INCH1 As Integer = 0
    ''' <summary>
    ''' Input channel offsets step by 128 from zero (0, 128, 256, 384), and the output offsets
    ''' continue that step from 512 up to 896.
    ''' </summary>
    Public Const MCPXT_OFFSET_INCH2 As Integer = 128
    Public Const MCPXT_OFFSET_INCH3 As Integer = 256
    Public Const MCPXT_OFFSET_INCH4 As Integer = 384
    Public Const MCPXT_OFFSET_OUTCH1 As Integer = 512
    Public Const MCPXT_OFFSET_OUTCH2 As Integer = 640
    Public Const MCPXT_OFFSET_OUTCH3 As Integer = 768
    Public Const MCPXT_OFFSET_OUTCH4 As Integer = 896
    Public Const MCPXT_OFFSET_V As Integer = 1153
    Public Const MCPXT_OFFSET_R As Integer = 2048
    Public Const MCPXT_OFFSET_C As Integer = 3072
    'word bounds
    Public Const MCPXT_MINWORDIN As Integer = 1
    ''' <summary>
    ''' The input word bounds run from the first input offset 0 plus MINADD 1, giving 1, to the
    ''' fourth input offset 384 plus MAXADD 127, giving 511; the output bounds 513 and 1023 follow
    ''' the same way from 512 and 896.
    ''' </summary>
    Public Const MCPXT_MAXWORDIN As Integer = 511
    Public Const MCPXT_MINWORDOUT As Integer = 513
    Public Const MCPXT_MAXWORDOUT As Integer = 1023
    Public Const MCPXT_MINWORDV As Integer = 1153
    ''' <summary>
    ''' The V word range starts exactly at its offset 1153 and ends at 1279.
    ''' </summary>
    Public Const MCPXT_MAXWORDV As Integer = 1279
    Public Const MCPXT_MINWORDR As Integer = 2048
    ''' <summary>
    ''' The R and C word bounds are their offsets plus 0 to 1023, for example 2048 + 1023 = 3071, so
    ''' C starts one word after R ends.
    ''' </summary>
    Public Const MCPXT_MAXWORDR As Integer = 3071
    Public Const MCPXT_MINWORDC As Integer = 3072
    Public Const MCPXT_MAXWORDC As Integer = 4095

    'MCP+ module constants
    Public Const MCPPLUS_MINADD As Integer = 1
    Public Const MCPPLUS_MAXADD As Integer = 127
    Public Const MCPPLUS_MINCH As Integer = 1
    Public Const MCPPLUS_MAXCH As Integer = 4
    Public Const MCPPLUS_MINV As Integer = 1
    Public Const MCPPLUS_MAXV As Integer = 1000
    Public Const MCPPLUS_MINC8 As Integer = 0
    Public Const MCPPLUS_MAXC8 As Integer = 511
    Public Const MCPPLUS_MINC16 As Integer = 0
    Public Const MCPPLUS_MAXC16 As Integer = 510
    'offsets
    Public Const MCPPLUS_OFFSET_AIN As Integer = 6152
    Public Const MCPPLUS_OFFSET_CIN As Integer = 5128
    Public Const MCPPLUS_OFFSET_VIN As Integer = 513
    Public Const MCPPLUS_OFFSET_OUTPUT As Integer = 128
    Public Const MCPPLUS_OFFSET_COUNTER As Integer = 1280
    'word bounds
    Public Const MCPPLUS_MINWORDIN As Integer = 2
    ''' <summary>
    ''' Input words run from 2 to 128, so MINWORDOUT 130 and MAXWORDOUT 256 are OFFSET_OUTPUT 128
    ''' plus those same two values.
    ''' </summary>
    Public Const MCPPLUS_MAXWORDIN As Integer = 128
    Public Const MCPPLUS_MINWORDANAIN As Integer = 6153
    ''' <summary>
    ''' The analog and counter input bounds each start one word above their offsets (6152 and 5128)
    ''' and span 1015 words.
    ''' </summary>
    Public Const MCPPLUS_MAXWORDANAIN As Integer = 7167
    Public Const MCPPLUS_MINWORDCOUNTIN As Integer = 5129
    Public Const MCPPLUS_MAXWORDCOUNTIN As Integer = 6143
    Public Const MCPPLUS_MINWORDOUT As Integer = 130
    Public Const MCPPLUS_MAXWORDOUT As Integer = 256
    Public Const MCPPLUS_MINWORDV As Integer = 514
    Public Const MCPPLUS_MAXWORDV As Integer = 638
    Public Const MCPPLUS_MINWORDC As Integer = 1281
    ''' <summary>
    ''' Counter words 1281 to 1792 are OFFSET_COUNTER 1280 plus 1 to 512.
    ''' </summary>
    Public Const MCPPLUS_MAXWORDC As Integer = 1792

    'DFCP
    Public Const DFCP_MINADD As Integer = 1
    Public Const DFCP_MAXADD As Integer = 255
    Public Const DFCP_MINV As Integer = 1
    Public Const DFCP_MAXV As Integer = 2032
    Public Const DFCP_MINR As Integer = 0
    Public Const DFCP_MAXR As Integer = 1023
    Public Const DFCP_MINC As Integer = 0
    Public Const DFCP_MAXC As Integer = 1023
    'Offsets
    Public Const DFCP_OFFSET_O As Integer = 512
    Public Const DFCP_OFFSET_V As Integer = 1153
    Public Const DFCP_OFFSET_R As Integer = 2048
    Public Const DFCP_OFFSET_C As Integer = 3072
    'Word bounds
    Public Const DFCP_MINWORDIN As Integer = 1
    ''' <summary>
    ''' The input bounds equal DFCP_MINADD to DFCP_MAXADD, and the output bounds are DFCP_OFFSET_O
    ''' 512 plus that same 1 to 255.
    ''' </summary>
    Public Const DFCP_MAXWORDIN As Integer = 255
    Public Const DFCP_MINWORDOUT As Integer = 513
    Public Const DFCP_MAXWORDOUT As Integer = 767
    Public Const DFCP_MINWORDV As Integer = 1153
    Public Const DFCP_MAXWORDV As Integer = 1279
    Public Const DFCP_MINWORDR As Integer = 2048
    Public Const DFCP_MAXWORDR As Integer = 3071
    Public Const DFCP_MINWORDC As Integer = 3072
    Public Const DFCP_MAXWORDC As Integer = 4095

    'DFCK2
    Public Const DFCK2_MINID As Integer = 1
    Public Const DFCK2_MAXID As Integer = 8
    Public Const DFCK2_MINZONE As Integer = 1
    Public Const DFCK2_MAXZONE As Integer = 20
    ''' <summary>
    ''' Declared Double, unlike the Integer constants above; RESET_DFCK2_OFFSET lies 1279 above
    ''' DFCK2_OFFSET.
    ''' </summary>
    Public Const DFCK2_OFFSET As Double = 32768
    Public Const RESET_DFCK2_OFFSET As Double = 34047

    'DFCL
    Public Const DFCL_MINID As Integer = 1
    Public Const DFCL_MINZONE As Integer = 1
    Public Const DFCL_MINPOINT As Integer = 1
    Public Const DFCL_MAXID As Integer = 15
    Public Const DFCL_MAXZONE As Integer = 4
    Public Const DFCL_MAXPOINT As Integer = 8
    ''' <summary>
    ''' The DFCL addresses ascend from STARTADD: the description is at +112, the setpoint at +124,
    ''' the second setpoint at +252 and the season at +254.
    ''' </summary>
    Public Const DFCL_STARTADD As Double = 43008
    Public Const DFCL_SEASONADD As Double = 43262
    Public Const DFCL_DESCRIPTIONADD As Double = 43120
    Public Const DFCL_SETPOINTADD As Double = 43132
    Public Const DFCL_SETPOINT2ADD As Double = 43260

    'DFT-S
    Public Const DFTS_MINADD As Integer = 1
    Public Const DFTS_MAXADD As Integer = 255
    Public Const DFTS_OFFSET_IN As Integer = 0
    Public Const DFTS_OFFSET_OUT As Integer = 256
    Public Const MODBUS_OFFSET As Integer = 1

    'WORD BOUNDS
    Public Const DFTS_MINWORDIN As Integer = 2
    ''' <summary>
    ''' Each bound is address + offset + MODBUS_OFFSET, so the minimum input is 1 + 0 + 1 = 2 and
    ''' the maximum is 255 + 0 + 1 = 256.
    ''' </summary>
    Public Const DFTS_MAXWORDIN As Integer = 256
    Public Const DFTS_MINWORDOUT As Integer = 258
    ''' <summary>
    ''' The output bounds use the same sum with DFTS_OFFSET_OUT: 1 + 256 + 1 = 258 and 255 + 256 + 1
    ''' = 512.
    ''' </summary>
    Public Const DFTS_MAXWORDOUT As Integer = 512

End Module
