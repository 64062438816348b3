/*
 * Holds the settings of a barcode element on the template: placement and frame settings, dashed
 * outline, selection state, a bound column name, fixed text and the ZXing BarcodeFormat to encode.
 * Each setter raises BSChange before writing the field, and only when the value differs, so
 * handlers reading the property still see the old value. The two string properties treat null as
 * the empty string when comparing. The constructor picks Code 128 and a sample text as the
 * starting content.
 */
using System;
using System.Drawing;
using System.Runtime.InteropServices;
using System.Diagnostics;
using ZXing;
using System.ComponentModel;

namespace BSPrintTemplate
{
    //条码
    [Serializable()]
    [StructLayout(LayoutKind.Sequential, Pack = 1)]
    public class bsbarcode
    {
        /// <summary>
        /// The callback carries no arguments, so subscribers must read the properties back to learn
        /// what changed.
        /// </summary>
        public delegate void BSChangeEventHandler();

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private BSChangeEventHandler BSChangeEvent;

        public event BSChangeEventHandler BSChange
        {
            add { BSChangeEvent += value; }
            remove { BSChangeEvent -= value; }
        }

        /// <summary>
        /// Starts with white back and line colours, no dashed line, unselected, opaque red (192, 0,
        /// 0) for selection, an empty column name, the text "123456ABC" and Code 128. Position,
        /// Size, Radian and LineLand keep their zero defaults.
        /// </summary>
        public bsbarcode()
        {
            _backcolor = Color.FromArgb(255, 255, 255, 255);
            _linecolor = Color.FromArgb(255, 255, 255, 255);
            _dottedline = false;
            _Selection = false;
            _SelectionColor = Color.FromArgb(255, 192, 0, 0);
            _columnTxt = "";
            _Txt = "123456ABC";
            _QRcodeType = BarcodeFormat.CODE_128;
        }
        private Point _position;
        [Category("条码设置")]
        [Browsable(true), Description("位置.")]
        [DefaultValue(typeof(Point), "0,0")]
        public Point Position
        {
            set
            {
                if (_position != value)
                {
                    // The handler runs before _position is assigned, so reading Position inside it
                    // returns the previous point. The assignment after the if runs even when
                    // nothing changed.
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _position = value;
            }
            get
            {
                return this._position;
            }
        }
        private Size _size;
        [Category("条码设置")]
        [Browsable(true), Description("大小.")]
        [DefaultValue(typeof(Size), "0,0")]
        public Size Size
        {
            set
            {
                if (_size != value)
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _size = value;
            }
            get
            {
                return this._size;
            }
        }
        private Color _backcolor;
        /// <summary>
        /// 背景颜色
        /// </summary>
        [Category("条码设置")]
        [Browsable(true), Description("背景颜色.")]
        [DefaultValue(typeof(Color), "255,255,255,255")]
        public Color BackColor
        {
            get { return _backcolor; }
            set
            {
                if (_backcolor != value)
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _backcolor = value;
            }
        }
        //圆角半径 0直角
        private int _radian;
        /// <summary>
        /// Corner radius, 0 for square corners per the comment above; any int is accepted without a
        /// range check.
        /// </summary>
        [Category("条码设置")]
        [Browsable(true), Description("边角弧度.")]
        [DefaultValue(typeof(int), "0")]
        public int Radian
        {
            set
            {
                if (_radian != value)
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _radian = value;
            }
            get
            {
                return this._radian;
            }
        }

        private Color _linecolor;
        /// <summary>
        /// 线条颜色
        /// </summary>
        [Category("条码设置")]
        [Browsable(true), Description("外框颜色.")]
        [DefaultValue(typeof(Color), "255,255,255,255")]
        public Color LineColor
        {
            get { return _linecolor; }
            set
            {
                if (_linecolor != value)
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _linecolor = value;
            }
        }
        //线宽
        private int _lineland;
        [Category("条码设置")]
        [Browsable(true), Description("边框厚度.")]
        [DefaultValue(typeof(int), "0")]
        public int LineLand
        {
            set
            {
                if (_lineland != value)
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _lineland = value;
            }
            get
            {
                return _lineland;
            }
        }
        //虚线
        private bool _dottedline;
        [Category("条码设置")]
        [Browsable(true), Description("虚线.")]
        [DefaultValue(typeof(bool), "False")]
        public bool DottedLine
        {
            set
            {
                if (_dottedline != value)
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _dottedline = value;
            }
            get
            {
                return _dottedline;
            }
        }

        /// <summary>
        /// Browsable(false) keeps selection out of the property grid, so only code toggles it, and
        /// each real toggle raises BSChange.
        /// </summary>
        private bool _Selection;
        [Category("条码设置")]
        [Browsable(false), Description("选中.")]
        [DefaultValue(typeof(bool), "False")]
        public bool Selection
        {
            set
            {
                if (_Selection != value)
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _Selection = value;
            }
            get
            {
                return _Selection;
            }
        }

        private Color _SelectionColor;
        /// <summary>
        /// 选中的颜色
        /// </summary>
        [Category("条码设置")]
        [Browsable(false), Description("选中颜色.")]
        [DefaultValue(typeof(Color), "255,255,255,255")]
        public Color SelectionColor
        {
            get { return _SelectionColor; }
            set
            {
                if (_SelectionColor != value)
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _SelectionColor = value;
            }
        }

        private string _columnTxt;
        [Category("条码设置")]
        [Browsable(true), Description("对应列.")]
        [DefaultValue(typeof(string), "")]
        public string ColumnTxt
        {
            set
            {
                // Null and the empty string compare equal here, so moving between them raises
                // nothing, but the value given, null included, is still stored.
                if ((_columnTxt ?? "") != (value ?? ""))
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _columnTxt = value;
            }
            get
            {
                return _columnTxt;
            }
        }
        //字符
        private string _Txt;
        /// <summary>
        /// Fixed text. Its DefaultValue equals the constructor's value, so the property grid treats
        /// it as unchanged until it is edited.
        /// </summary>
        [Category("条码设置")]
        [Browsable(true), Description("固定文本.")]
        [DefaultValue(typeof(string), "123456ABC")]
        public string Txt
        {
            set
            {
                // With the stored text empty, setting null raises no event, yet null is then
                // stored and returned by the getter.
                if ((_Txt ?? "") != (value ?? ""))
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _Txt = value;
            }
            get
            {
                return _Txt;
            }
        }

        //条码类型
        private BarcodeFormat _QRcodeType;
        /// <summary>
        /// The DefaultValue string "CODE_128" is converted through the enum's type converter and
        /// matches the value set in the constructor.
        /// </summary>
        [Category("条码设置")]
        [Browsable(true), Description("条码类型.")]
        [DefaultValue(typeof(BarcodeFormat), "CODE_128")]
        public BarcodeFormat QRcodeType
        {
            set
            {
                if (_QRcodeType != value)
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _QRcodeType = value;
            }
            get
            {
                return this._QRcodeType;
            }
        }
    }
}
