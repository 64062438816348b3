/*
 * Holds the settings of a picture element on the template: placement and size, frame colours,
 * radius and width, dashed outline, selection state and colour, the image and its layout, a bound
 * column name and the picture size. Setters raise BSChange before storing the value, so a handler
 * that reads the property back still sees the old value. Most setters raise only when the value
 * differs. Image and BackgroundImageLayout raise on every assignment, even of the same value.
 */
using System;
using System.Drawing;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.Diagnostics;
using System.ComponentModel;

namespace BSPrintTemplate
{
    //图片
    [Serializable()]
    [StructLayout(LayoutKind.Sequential, Pack = 1)]
    public class bsImg
    {
        /// <summary>
        /// Handlers get no arguments, so they cannot tell which property changed or what it was
        /// before.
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
        /// Sets the non-zero starting state: white back and line colours, no dashed line,
        /// unselected, opaque red (192, 0, 0) as the selection colour, centred image layout, an
        /// empty column name and a 50 by 50 picture size. Position, Size, Radian and LineLand stay
        /// at zero.
        /// </summary>
        public bsImg()
        {
            _backcolor = Color.FromArgb(255, 255, 255, 255);
            _linecolor = Color.FromArgb(255, 255, 255, 255);
            _dottedline = false;
            _Selection = false;
            _SelectionColor = Color.FromArgb(255, 192, 0, 0);
            _BackgroundImageLayout = ImageLayout.Center;
            _columnTxt = "";
            _imgsize = new Size(50, 50);
        }
        private Point _position;
        [Category("图片设置")]
        [Browsable(true), Description("位置.")]
        [DefaultValue(typeof(Point), "0,0")]
        public Point Position
        {
            set
            {
                if (_position != value)
                {
                    // The event fires before _position is written, so handlers reading Position
                    // get the previous point. The write after the if runs whether or not the value
                    // changed.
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
        [Category("图片设置")]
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
        [Category("图片设置")]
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
        /// Corner radius, 0 for square corners per the comment above; it is stored without any
        /// range check.
        /// </summary>
        [Category("图片设置")]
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
        [Category("图片设置")]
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
        [Category("图片设置")]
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
                return this._lineland;
            }
        }
        //虚线
        private bool _dottedline;
        /// <summary>
        /// A plain flag for a dashed outline, false from the constructor; it raises BSChange only
        /// on a real flip.
        /// </summary>
        [Category("图片设置")]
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
                return this._dottedline;
            }
        }

        /// <summary>
        /// Browsable(false) hides this from the property grid, so selection is set from code; a
        /// change still raises BSChange, with the old state visible to handlers.
        /// </summary>
        private bool _Selection;
        [Category("图片设置")]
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
        [Category("图片设置")]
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
        //设置图片属性
        private Image _Image;
        [Category("图片设置")]
        [Browsable(true), Description("图片")]
        public Image Image
        {
            // There is no equality test here. Assigning the same Image, or null twice, still
            // raises BSChange, and the event again comes before the store.
            set
            {
                if (BSChangeEvent != null)
                    BSChangeEvent();
                _Image = value;
            }
            get
            {
                return _Image;
            }
        }

        private ImageLayout _BackgroundImageLayout;
        [Category("图片设置")]
        [Browsable(true), Description("图像布局")]
        public ImageLayout BackgroundImageLayout
        {
            // Like Image, this raises on every assignment, including one with the same layout
            // value.
            set
            {
                if (BSChangeEvent != null)
                    BSChangeEvent();
                _BackgroundImageLayout = value;
            }
            get
            {
                return _BackgroundImageLayout;
            }
        }

        private string _columnTxt;
        [Category("图片设置")]
        [Browsable(true), Description("对应列.")]
        [DefaultValue(typeof(string), "")]
        public string ColumnTxt
        {
            set
            {
                // Null and the empty string count as equal, so switching between them raises no
                // event, yet the raw value is still stored. Going from "" to null, for example,
                // fires nothing and the getter then returns null.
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
        //图片对象大小
        private Size _imgsize;
        /// <summary>
        /// This is separate from Size. It starts at 50 by 50 from the constructor, matching its
        /// DefaultValue, while Size starts at zero.
        /// </summary>
        [Category("图片设置")]
        [Browsable(true), Description("图片大小.")]
        [DefaultValue(typeof(Size), "50,50")]
        public Size ImgSize
        {
            set
            {

                if (_imgsize != value)
                {
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
                _imgsize = value;
            }
            get
            {
                return this._imgsize;
            }
        }
    }
}
