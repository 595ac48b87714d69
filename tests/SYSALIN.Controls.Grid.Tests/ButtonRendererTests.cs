/*
 * Checks that ExButton's office and metro renderers paint every mouse state differently, and that
 * state changes and colour scheme changes invalidate the button. TestButton calls the control's
 * protected mouse handlers directly, at a height of 10 inside the 30-pixel button. It paints
 * through OnPaint into a new bitmap the size of the button, so no window has to be shown.
 * SamePixels then compares those bitmaps.
 */
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using SYSALIN.Controls.Grid.Buttons;
using SYSALIN.Controls.Grid.Render;
using Xunit;

namespace SYSALIN.Controls.Grid.Tests
{
    public class ButtonRendererTests
    {
        // Drives the button's own mouse handling and paints it into a bitmap.
        private class TestButton : ExButton
        {
            /// <summary>
            /// x picks the point across the 120-pixel width. The theory relies on 20 and 115
            /// landing on parts of the split button that it tells apart.
            /// </summary>
            public void Move(int x) { OnMouseMove(new MouseEventArgs(MouseButtons.None, 0, x, 10, 0)); }
            public void Down(int x) { OnMouseDown(new MouseEventArgs(MouseButtons.Left, 1, x, 10, 0)); }
            public void Leave() { OnMouseLeave(System.EventArgs.Empty); }

            public Bitmap Paint()
            {
                var bitmap = new Bitmap(Width, Height);
                using (var g = Graphics.FromImage(bitmap))
                {
                    OnPaint(new PaintEventArgs(g, ClientRectangle));
                }
                return bitmap;
            }
        }

        /// <summary>
        /// Reads b at a's coordinates, so b must be at least as large as a. That holds here because
        /// every bitmap comes from the same 120 by 30 button. It stops at the first differing
        /// pixel.
        /// </summary>
        private static bool SamePixels(Bitmap a, Bitmap b)
        {
            for (var x = 0; x < a.Width; x++)
                for (var y = 0; y < a.Height; y++)
                    if (a.GetPixel(x, y) != b.GetPixel(x, y))
                        return false;
            return true;
        }

        private static TestButton NewButton(ButtonRendererBase renderer)
        {
            return new TestButton { Size = new Size(120, 30), Text = "Go", SplitButton = true, Renderer = renderer };
        }

        [Theory]
        [InlineData("office")]
        [InlineData("metro")]
        public void RendererPaintsEachStateDifferently(string kind)
        {
            var button = NewButton(kind == "office" ? (ButtonRendererBase)new OfficeButtonRenderer() : new MetroButtonRenderer());
            var pictures = new Dictionary<ExButton.State, Bitmap>();

            // The dictionary is keyed by the current state, so a step that left the state
            // unchanged would overwrite an entry. The count of 4 below proves that the start,
            // hovering at 20, hovering at 115 and pressing at 115 give four distinct states.
            pictures[button.CurrentState] = button.Paint();
            button.Move(20);
            pictures[button.CurrentState] = button.Paint();
            button.Move(115);
            pictures[button.CurrentState] = button.Paint();
            button.Down(115);
            pictures[button.CurrentState] = button.Paint();
            button.Leave();
            Assert.Equal(ExButton.State.Normal, button.CurrentState);

            Assert.Equal(4, pictures.Count);
            var states = new List<ExButton.State>(pictures.Keys);
            for (var i = 0; i < states.Count; i++)
                for (var j = i + 1; j < states.Count; j++)
                    Assert.False(SamePixels(pictures[states[i]], pictures[states[j]]), states[i] + " looks like " + states[j]);
            // This indexes the Normal picture, so the button must start in Normal. It also shows
            // that leaving the button restores the first picture exactly.
            Assert.True(SamePixels(pictures[ExButton.State.Normal], button.Paint()));
        }

        [Fact]
        public void StateChangeAndColorSchemeRepaintTheButton()
        {
            var renderer = new MetroButtonRenderer();
            var button = NewButton(renderer);
            // Without a window handle, Invalidate raises no Invalidated event, so repaints could
            // not be counted.
            button.CreateControl();
            var repaints = 0;
            button.Invalidated += (s, e) => repaints++;

            button.Move(20);
            Assert.Equal(1, repaints);
            // A second move within the same part keeps the count at 1, so only a change of state
            // repaints.
            button.Move(30);
            Assert.Equal(1, repaints);

            button.Down(20);
            var orange = button.Paint();
            renderer.ApplyColorScheme(MetroScheme.Blue);
            // The press is the second repaint and the scheme change the third. The scheme change
            // also alters the pressed picture.
            Assert.Equal(3, repaints);
            Assert.False(SamePixels(orange, button.Paint()));
        }
    }
}
