/*
 * Keeps a public rectangle, Bound, that mirrors the control's position and size for collision
 * checks, refreshing it whenever the control is resized or validated.
 */
using System;
using System.Windows.Forms;

// 继承<see cref="PictureBox"/>类实现自定义控件
namespace Wall {
    public partial class Wall : PictureBox {
        /// <summary>
        /// 控件的位置与大小，供碰撞检测使用
        /// </summary>
        public System.Drawing.Rectangle Bound;

        //! 控件默认构造函数
        public Wall() {
            // Bound is refreshed only by these two events, so moving the control through Left or
            // Top alone leaves it stale until the next resize or validation.
            this.Resize += new EventHandler(this.Wall_Resize);
            this.Validated += new EventHandler(this.Wall_Validated);
            InitializeComponent();
        }

        /// <summary>
        /// 控件通过验证后触发
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void Wall_Validated(
            object sender,
            EventArgs e) {
            // Bound stays all zero until one of these handlers first runs.
            Bound.Width = Width;
            Bound.Height = Height;
            Bound.X = Left;
            Bound.Y = Top;
        }

        /// <summary>
        /// 控件大小改变时触发
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void Wall_Resize(
            object sender,
            EventArgs e) {
            Bound.Width = Width;
            Bound.Height = Height;
            Bound.X = Left;
            Bound.Y = Top;
        }
    }
}
