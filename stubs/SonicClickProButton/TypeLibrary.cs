/*
 * Stand-in for the button control's type library (outside code that this machine lacks): the
 * interface the ActiveX host wrapper calls, the source interface its events arrive through, and
 * the enums the wrapper and the sample name, each with only the members they name. Values of the
 * enums are kept as given, so a member-less enum still carries any number.
 */
namespace SonicClickProButton
{
    using System;
    using stdole;
    using VBRUN;

    /// <summary>The control's default interface: every property and method AxSonicClickPro calls.</summary>
    public interface _SonicClickPro
    {
        AlphaStylesSC z_Alpha { get; set; }
        int z_AlphaValue { get; set; }
        uint z_ArrowColor { get; set; }
        ArrowDirectionSC z_ArrowDirection { get; set; }
        ArrowPositionSC z_ArrowPosition { get; set; }
        bool z_ArrowShow { get; set; }
        int z_ArrowSize { get; set; }
        bool z_AutoSize { get; set; }
        uint z_BorderColor1 { get; set; }
        uint z_BorderColor2 { get; set; }
        int z_BorderSize { get; set; }
        BorderStylesSC z_BorderStyle { get; set; }
        uint z_ButtonColorDown1 { get; set; }
        uint z_ButtonColorDown2 { get; set; }
        uint z_ButtonColorExtra1 { get; set; }
        uint z_ButtonColorExtra2 { get; set; }
        uint z_ButtonColorNormal1 { get; set; }
        uint z_ButtonColorNormal2 { get; set; }
        uint z_ButtonColorOver1 { get; set; }
        uint z_ButtonColorOver2 { get; set; }
        int z_ButtonColorSplitSize { get; set; }
        ButtonShapesSC z_ButtonShape { get; set; }
        ButtonSplitSC z_ButtonSplit { get; set; }
        ButtonStatesSC z_ButtonState { get; set; }
        bool z_ButtonStateChange { get; set; }
        ButtonStylesSC z_ButtonStyleDown { get; set; }
        ButtonStylesSC z_ButtonStyleNormal { get; set; }
        ButtonStylesSC z_ButtonStyleOver { get; set; }
        ButtonThemesSC z_ButtonTheme { get; set; }
        string z_Caption { get; set; }
        CaptionAlignmentsSC z_CaptionAlignment { get; set; }
        CaptionAlignPosSC z_CaptionAlignPos { get; set; }
        CaptionAnimationsSC z_CaptionAnimation { get; set; }
        uint z_CaptionColor { get; set; }
        CaptionEffectsSC z_CaptionEffect { get; set; }
        uint z_CaptionEffectColor { get; set; }
        int z_CaptionPosBottom { get; set; }
        int z_CaptionPosLeft { get; set; }
        int z_CaptionPosRight { get; set; }
        int z_CaptionPosTop { get; set; }
        bool z_DoubleClickEnable { get; set; }
        EffectsSC z_Effects { get; set; }
        bool z_EnableEffects { get; set; }
        bool z_Fade { get; set; }
        int z_FadeDelay { get; set; }
        string z_GroupName { get; set; }
        IconEffectsSC z_IconEffect { get; set; }
        PicLoadOptionsSC z_IconLoad { get; set; }
        IconPositionsSC z_IconPos { get; set; }
        int z_IconPosX { get; set; }
        int z_IconPosY { get; set; }
        bool z_IconShow { get; set; }
        int z_IconSize { get; set; }
        uint z_MaskColor { get; set; }
        ModesSC z_Mode { get; set; }
        ModesSymbolsSC z_ModeSymbol { get; set; }
        int z_ModeValue { get; set; }
        PicLoadOptionsSC z_PicNormalLoad { get; set; }
        PicLoadOptionsSC z_PicOverLoad { get; set; }
        PicLoadOptionsSC z_PicDownLoad { get; set; }
        PicUseSC z_PicUse { get; set; }
        bool z_PicQualityHigh { get; set; }
        int z_RoundHeight { get; set; }
        bool z_RoundSizeAuto { get; set; }
        int z_RoundWidth { get; set; }
        string z_SettingsFile { get; set; }
        FocusStylesSC z_ShowFocus { get; set; }
        bool z_Sound { get; set; }
        SoundEffectSC z_SoundClick { get; set; }
        string z_SoundCustom1 { get; set; }
        string z_SoundCustom2 { get; set; }
        SoundEffectSC z_SoundDown { get; set; }
        SoundEffectSC z_SoundIn { get; set; }
        SoundEffectSC z_SoundOut { get; set; }
        SoundEffectSC z_SoundUp { get; set; }
        bool z_Texture { get; set; }
        int z_TextureAlpha { get; set; }
        PicLoadOptionsSC z_TextureImageLoad { get; set; }
        TextureTypeSC z_TextureType { get; set; }
        bool z_Tint { get; set; }
        int z_TintBright { get; set; }
        int z_TintHue { get; set; }
        int z_TintSaturation { get; set; }
        string z_ToolTip { get; set; }
        bool z_UpMotion { get; set; }
        bool z_UserDrag { get; set; }
        string ThemeString { get; set; }
        AlphaStylesSC Alpha { get; set; }
        int AlphaValue { get; set; }
        uint ArrowColor { get; set; }
        ArrowDirectionSC ArrowDirection { get; set; }
        ArrowPositionSC ArrowPosition { get; set; }
        bool ArrowShow { get; set; }
        int ArrowSize { get; set; }
        bool AutoSize { get; set; }
        uint BorderColor1 { get; set; }
        uint BorderColor2 { get; set; }
        int BorderSize { get; set; }
        BorderStylesSC BorderStyle { get; set; }
        uint ButtonColorDown1 { get; set; }
        uint ButtonColorDown2 { get; set; }
        uint ButtonColorExtra1 { get; set; }
        uint ButtonColorExtra2 { get; set; }
        uint ButtonColorNormal1 { get; set; }
        uint ButtonColorNormal2 { get; set; }
        uint ButtonColorOver1 { get; set; }
        uint ButtonColorOver2 { get; set; }
        int ButtonColorSplitSize { get; set; }
        ButtonShapesSC ButtonShape { get; set; }
        ButtonSplitSC ButtonSplit { get; set; }
        ButtonStatesSC ButtonState { get; set; }
        bool ButtonStateChange { get; set; }
        ButtonStylesSC ButtonStyleDown { get; set; }
        ButtonStylesSC ButtonStyleNormal { get; set; }
        ButtonStylesSC ButtonStyleOver { get; set; }
        ButtonThemesSC ButtonTheme { get; set; }
        string Caption { get; set; }
        CaptionAlignmentsSC CaptionAlignment { get; set; }
        CaptionAlignPosSC CaptionAlignPos { get; set; }
        CaptionAnimationsSC CaptionAnimation { get; set; }
        uint CaptionColor { get; set; }
        CaptionEffectsSC CaptionEffect { get; set; }
        uint CaptionEffectColor { get; set; }
        StdFont CaptionFont { get; set; }
        int CaptionPosBottom { get; set; }
        int CaptionPosLeft { get; set; }
        int CaptionPosRight { get; set; }
        int CaptionPosTop { get; set; }
        bool DoubleClickEnable { get; set; }
        EffectsSC Effects { get; set; }
        bool Enabled { get; set; }
        bool EnableEffects { get; set; }
        bool Fade { get; set; }
        int FadeDelay { get; set; }
        string GroupName { get; set; }
        IconEffectsSC IconEffect { get; set; }
        PicLoadOptionsSC IconLoad { get; set; }
        IconPositionsSC IconPos { get; set; }
        int IconPosX { get; set; }
        int IconPosY { get; set; }
        bool IconShow { get; set; }
        int IconSize { get; set; }
        uint MaskColor { get; set; }
        ModesSC Mode { get; set; }
        ModesSymbolsSC ModeSymbol { get; set; }
        int ModeValue { get; set; }
        StdPicture MouseIcon { get; set; }
        short OLEDragMode { get; set; }
        short OLEDropMode { get; set; }
        PicLoadOptionsSC PicDownLoad { get; set; }
        PicLoadOptionsSC PicNormalLoad { get; set; }
        PicLoadOptionsSC PicOverLoad { get; set; }
        PicUseSC PicUse { get; set; }
        bool PicQualityHigh { get; set; }
        string RegistrationCode { get; }
        int RoundHeight { get; set; }
        bool RoundSizeAuto { get; set; }
        int RoundWidth { get; set; }
        SettingsSS Settings { get; set; }
        string SettingsFile { get; set; }
        FocusStylesSC ShowFocus { get; set; }
        bool Sound { get; set; }
        SoundEffectSC SoundClick { get; set; }
        string SoundCustom1 { get; set; }
        string SoundCustom2 { get; set; }
        SoundEffectSC SoundDown { get; set; }
        SoundEffectSC SoundIn { get; set; }
        SoundEffectSC SoundOut { get; set; }
        SoundEffectSC SoundUp { get; set; }
        bool Texture { get; set; }
        int TextureAlpha { get; set; }
        PicLoadOptionsSC TextureImageLoad { get; set; }
        TextureTypeSC TextureType { get; set; }
        bool Tint { get; set; }
        int TintBright { get; set; }
        int TintHue { get; set; }
        int TintSaturation { get; set; }
        string ToolTip { get; set; }
        bool UpMotion { get; set; }
        bool UserDrag { get; set; }

        bool LoadImageFromFile(PicTypeSC picType, string picFile = "");
        bool LoadImageFromStdPicture(PicTypeSC picType, ref StdPicture objPicture);
        bool LoadImageFromByteArray(PicTypeSC picType, ref Array imgArray);
        void SaveImageToByteArray(PicTypeSC picType, ref Array imgArray);
        bool LoadImageByHandle(PicTypeSC picType, int imageHandle);
        string ThemeName(int themeNo);
        void OLEDrag();
        void Refresh();
        void DrawEffect(EffectsSC effectNo);
        void LoadButtonSettings(string fileName = "", object buttonSettings = null);
        object SaveButtonSettings(string fileName = "");
        void LoadButtonTheme(string fileName = "", string themeString = "");
        string SaveButtonTheme(string fileName = "");
    }

    /// <summary>The control's source interface: the callbacks AxSonicClickProEventMulticaster implements.</summary>
    public interface __SonicClickPro
    {
        void OLEStartDrag(ref DataObject data, ref int allowedEffects);
        void OLESetData(ref DataObject data, ref short dataFormat);
        void OLEGiveFeedback(ref int effect, ref bool defaultCursors);
        void OLEDragOver(ref DataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y, ref short state);
        void OLEDragDrop(ref DataObject data, ref int effect, ref short button, ref short shift, ref float x, ref float y);
        void OLECompleteDrag(ref int effect);
        void DrawAfterFinalRender(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
        void DrawBeforeFinalRender(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
        void DrawAfterIcon(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
        void DrawBeforeIcon(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref int aL, ref int aT, ref int aR, ref int aB, ref ButtonStatesSC buttonState);
        void DrawBeforeBorder(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref ButtonStatesSC buttonState);
        void BeforeDraw(ref int myhDC, ref int x, ref int y, ref int w, ref int h, ref ButtonStatesSC buttonState);
        void MouseWheel(ref bool wheelUp, ref short button, ref short shift, ref int x, ref int y);
        void MiddleDblClick();
        void MiddleClick();
        void RightDblClick();
        void RightClick();
        void ArrowMouseUp(ref short button, ref short shift, ref float x, ref float y);
        void ArrowMouseDown(ref short button, ref short shift, ref float x, ref float y);
        void MouseOut();
        void MouseIn();
        void MouseUp(ref short button, ref short shift, ref float x, ref float y);
        void MouseMove(ref short button, ref short shift, ref float x, ref float y);
        void MouseDown(ref short button, ref short shift, ref float x, ref float y);
        void KeyUp(ref short keyCode, ref short shift);
        void KeyPress(ref short keyAscii);
        void KeyDown(ref short keyCode, ref short shift);
        void DblClick();
        void Click();
    }

    public enum ButtonStatesSC { normal, selected, clicked }
    public enum EffectsSC { z_NotSelectedEffect }
    public enum AlphaStylesSC { }
    public enum ArrowDirectionSC { }
    public enum ArrowPositionSC { }
    public enum BorderStylesSC { }
    public enum ButtonShapesSC { }
    public enum ButtonSplitSC { }
    public enum ButtonStylesSC { }
    public enum ButtonThemesSC { }
    public enum CaptionAlignmentsSC { }
    public enum CaptionAlignPosSC { }
    public enum CaptionAnimationsSC { }
    public enum CaptionEffectsSC { }
    public enum FocusStylesSC { }
    public enum IconEffectsSC { }
    public enum IconPositionsSC { }
    public enum ModesSC { }
    public enum ModesSymbolsSC { }
    public enum PicLoadOptionsSC { }
    public enum PicTypeSC { }
    public enum PicUseSC { }
    public enum SettingsSS { }
    public enum SoundEffectSC { }
    public enum TextureTypeSC { }
}
