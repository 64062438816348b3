/*
 * Holds the settings of the base sheet as a serializable set of properties that a property grid
 * can show: size, background and outline colours, corner radius, outline width and position. Every
 * setter compares the new value with the stored one, writes the field, and only then raises
 * BSChange. Handlers therefore read the new value, and assigning an equal value raises nothing.
 */
using System;
using System.Drawing;
using System.Runtime.InteropServices;
using System.ComponentModel; 
using System.Diagnostics;

namespace BSPrintTemplate
{
    //底版
    [Serializable()]
    [StructLayout(LayoutKind.Sequential, Pack = 1)]
    public class BackEdition
    {
        /// <summary>
        /// The callback takes no arguments, so a handler learns that something changed but not
        /// which property or its old value; it has to read the properties back.
        /// </summary>
        public delegate void BSChangeEventHandler();

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        private BSChangeEventHandler BSChangeEvent;

        /// <summary>
        /// The explicit accessors forward to the private delegate field, which lets the setters
        /// test it for null and invoke it directly. With no subscribers the field is null and the
        /// setters skip the call.
        /// </summary>
        public event BSChangeEventHandler BSChange
        {
            add { BSChangeEvent += value; }
            remove { BSChangeEvent -= value; }
        }

        public BackEdition()
        {
            // Both colours start as opaque white, which matches their DefaultValue attributes.
            // Size, Radian, LineLand and Position keep their zero defaults, which match theirs
            // too.
            _backcolor = Color.FromArgb(255, 255, 255, 255);
            _linecolor = Color.FromArgb(255, 255, 255, 255);
        }

        private Size _size;
        [Category("BS")]
        [Browsable(true), Description("底版的大小.")]
        [DefaultValue(typeof(Size), "0,0")]
        public Size Size
        {
            set
            {
                if (_size != value)
                {
                    _size = value;
                    // The event fires after the assignment, so a handler reading Size already sees
                    // the new value.
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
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
        [Category("BS")]
        [Browsable(true), Description("背景颜色.")]
        [DefaultValue(typeof(Color), "255,255,255,255")]
        public Color BackColor
        {
            get { return _backcolor; }
            set
            {
                if (_backcolor != value)
                {
                    _backcolor = value;
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
            }
        }

        //圆角半径 0直角
        private int _radian;
        /// <summary>
        /// Corner radius, where 0 means square corners per the comment above. No range check is
        /// made, so a negative value is stored as given.
        /// </summary>
        [Category("BS")]
        [Browsable(true), Description("边角弧度.")]
        [DefaultValue(typeof(int), "0")]
        public int Radian
        {
            set
            {
                if (_radian != value)
                {
                    _radian = value;
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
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
        [Category("BS")]
        [Browsable(true), Description("外框颜色.")]
        [DefaultValue(typeof(Color), "255,255,255,255")]
        public Color LineColor 
        {
            get { return _linecolor; }
            set
            {
                if (_linecolor != value)
                {
                    _linecolor = value;
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
            }
        }
        //线宽
        private int _lineland;
        [Category("BS")]
        [Browsable(true), Description("边框厚度.")]
        [DefaultValue(typeof(int), "0")]
        public int LineLand
        {
            set
            {
                if (_lineland != value)
                {
                    _lineland = value;
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
            }
            get
            {
                return this._lineland;
            }
        }

        private Point _position;
        /// <summary>
        /// Browsable(false) keeps Position out of the property grid, so only code can change it; it
        /// still raises BSChange like the others.
        /// </summary>
        [Category("BS")]
        [Browsable(false), Description("位置.")]
        [DefaultValue(typeof(Point), "0,0")]
        public Point Position
        {
            set
            {
                if (_position != value)
                {
                    _position = value;
                    if (BSChangeEvent != null)
                        BSChangeEvent();
                }
            }
            get
            {
                return this._position;
            }
        }
    }
}
