using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Reflection;
using System.Runtime.Serialization;
using System.Text;
using System.Windows.Forms;
using C1.C1Flash;
using C1.C1Flash.Base;
using C1.C1Flash.SlideDesigner;
using Xunit;

namespace C1Flash.Tests
{
    public class FlashTests
    {
        const BindingFlags Any = BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public;

        static void Set(object o, string field, object value)
        {
            Type t = o.GetType();
            while (t.GetField(field, Any) == null) t = t.BaseType;
            t.GetField(field, Any).SetValue(o, value);
        }

        // The slide as its constructor builds it behind the licence check (field initialisers, then the statements after the check).
        static C1FlashSlide Slide(int width, int height)
        {
            C1FlashSlide slide = (C1FlashSlide)FormatterServices.GetUninitializedObject(typeof(C1FlashSlide));
            Set(slide, "m_pages", new ArrayList());
            Set(slide, "m_interval", 3000);
            Set(slide, "m_mode", SlideMode.Manual);
            Set(slide, "m_customeButtonImages", new Image[12]);
            Set(slide, "m_width", width);
            Set(slide, "m_height", height);
            Set(slide, "m_movie", new C1FlashMovie(width * Constants.TWIPS, height * Constants.TWIPS, true));
            Size btnSize = (Size)typeof(C1FlashSlide).GetMethod("GetDftBtnSize", Any).Invoke(slide, null);
            Point p = new Point(width - (btnSize.Width + 10) * 5, height - btnSize.Height - 10);
            foreach (string button in new[] { "m_firstButton", "m_prevButton", "m_nextButton", "m_lastButton" })
            {
                Set(slide, button, new Entity(p, btnSize));
                p.Offset(btnSize.Width + 10, 0);
            }
            return slide;
        }

        static C1FlashCanvas Canvas(int width, int height)
        {
            C1FlashCanvas canvas = (C1FlashCanvas)FormatterServices.GetUninitializedObject(typeof(C1FlashCanvas));
            Set(canvas, "_width", width);
            Set(canvas, "_height", height);
            Set(canvas, "_mov", new C1FlashMovie(width * Constants.TWIPS, height * Constants.TWIPS, true));
            Set(canvas, "_curFrame", 0);
            return canvas;
        }

        static Swf Render(Action<MemoryStream> render)
        {
            MemoryStream stream = new MemoryStream();
            render(stream);
            return new Swf(stream.ToArray());
        }

        [Fact]
        public void PublicConstructorsNeedALicence()
        {
            Assert.Throws<LicenseException>(() => new C1FlashMovie());
            Assert.Throws<LicenseException>(() => new C1FlashCanvas());
            Assert.Throws<LicenseException>(() => new C1FlashSlide());
        }

        [Fact]
        public void MovieRendersHeaderFramesAndEnd()
        {
            C1FlashMovie movie = new C1FlashMovie(4000, 3000, true);
            movie.FrameRate = 24.5f;
            movie.BackgroundColor = Color.Navy;
            movie.Frames(2);
            string file = Path.GetTempFileName();
            movie.RenderToFile(file);
            byte[] data = File.ReadAllBytes(file);
            File.Delete(file);

            Swf swf = new Swf(data);
            Assert.Equal("FWS", swf.Signature);
            Assert.Equal(data.Length, swf.FileLength);
            Assert.Equal(new[] { 0, 4000, 0, 3000 }, new[] { swf.Xmin, swf.Xmax, swf.Ymin, swf.Ymax });
            Assert.Equal(24 * 256 + 128, swf.FrameRate);
            Assert.Equal(3, swf.FrameCount);
            Assert.Equal(new[] { 9, 1, 1, 1, 0 }, swf.Tags.Select(t => t.Code));
            Assert.Equal(new byte[] { 0, 0, 128 }, swf.Tags[0].Body);
        }

        [Fact]
        public void ManualSlideShowRendersOneFramePerPage()
        {
            C1FlashSlide slide = Slide(550, 400);
            for (int i = 0; i < 3; i++) slide.AddPage();
            slide.PageHeader.Visible = true;
            slide.PageFooter.Visible = true;
            slide.PageNumber.Visible = true;
            slide.ImageIndex = 3; // custom images asked for but not given: the built-in set 0 is used
            Swf swf = Render(slide.RenderToStream);

            Assert.Equal(3, swf.FrameCount);
            Assert.Equal(0, swf.Tags.Last().Code);
            Assert.Equal(3, swf.OfCode(12).Count); // a stop in every frame
            Assert.Equal(4, swf.OfCode(34).Count); // each button defined once
            Assert.Equal(12, swf.OfCode(36).Count);
            Assert.Single(swf.OfCode(48)); // the font defined once
            Assert.All(swf.OfCode(34), b => Assert.Equal(0, b.Frame));
            for (int frame = 0; frame < 3; frame++)
            {
                var placed = swf.OfCode(26).Where(t => t.Frame == frame).Select(t => t.UI16(1)).ToList();
                var buttons = new[] { 0xFF9B, 0xFF9C, 0xFF9D, 0xFF9E };
                // later pages: their background under their own content, the buttons, the number
                Assert.Equal(frame == 0 ? buttons.Concat(new[] { 0xFFAF, 0xFFB0, 0xFFB1 }) : new[] { 0 }.Concat(buttons).Concat(new[] { 0xFFB1 }), placed);
            }
            Assert.Equal(new[] { "Page Header", "Page Footer", "1", "2", "3" }, swf.OfCode(37).Select(Swf.EditText));
            // Every button record and place refers to a character defined before it.
            var defined = swf.Tags.Where(t => t.Code == 2 || t.Code == 34 || t.Code == 37).Select(t => t.UI16(0)).ToList();
            Assert.All(swf.OfCode(26), t => Assert.Contains(t.UI16(3), defined));

            Swf.Tag bitmap = swf.OfCode(36)[0];
            Assert.Equal(new[] { 5, 30, 30 }, new[] { bitmap.Body[2], bitmap.UI16(3), bitmap.UI16(5) });
            var zlib = new DeflateStream(new MemoryStream(bitmap.Body, 9, bitmap.Body.Length - 13), CompressionMode.Decompress);
            byte[] pixels = new byte[4000];
            int read = 0, n;
            while ((n = zlib.Read(pixels, read, pixels.Length - read)) > 0) read += n;
            Assert.Equal(30 * 30 * 4, read);
            Assert.Equal(255, pixels[0]);
        }

        [Fact]
        public void SlidePageShowsOnlyItsOwnTextAboveItsBackground()
        {
            C1FlashSlide slide = Slide(550, 400);
            slide.PageNumber.Visible = true;
            for (int i = 0; i < 3; i++)
            {
                FEditText title = FPage.CreateFEditText("Page " + (i + 1), new Font("Arial", 16), Brushes.Black, new Rectangle(20, 40, 300, 30), true, StringFormat.GenericDefault);
                title.Depth = 10 + i;
                slide.AddPage().AddEntityInNextShowFrame(title);
            }
            Swf swf = Render(slide.RenderToStream);

            var texts = swf.OfCode(37).ToDictionary(t => t.UI16(0), Swf.EditText);
            for (int frame = 0; frame < 3; frame++)
            {
                var shown = swf.DisplayList(frame);
                Assert.Equal(new[] { "Page " + (frame + 1), (frame + 1).ToString() }, shown.Values.Where(texts.ContainsKey).Select(id => texts[id]));
                if (frame > 0)
                    Assert.Equal(0, shown.Keys.First()); // the background, below the page's text
            }
        }

        [Fact]
        public void AutoSlideShowAdvancesOnTheIntervalWithoutButtons()
        {
            C1FlashSlide slide = Slide(300, 200);
            slide.SlideMode = SlideMode.Auto;
            slide.Interval = 500;
            slide.AddPage();
            slide.AddPage();
            Swf swf = Render(slide.RenderToStream);

            Assert.Equal(2, swf.FrameCount);
            Assert.Equal(2 * 256, swf.FrameRate);
            Assert.DoesNotContain(swf.Tags, t => t.Code == 12 || t.Code == 34);
        }

        [Fact]
        public void CanvasRendersItsContent()
        {
            C1FlashCanvas canvas = Canvas(200, 100);
            canvas.Clear(Color.Red);
            FEditText text = FPage.CreateFEditText("Hi", new Font("Arial", 12, FontStyle.Bold), Brushes.Blue, new Rectangle(10, 10, 80, 20), true, StringFormat.GenericDefault);
            text.Depth = 1;
            canvas.AddEntityInNextShowFrame(text);
            Swf swf = Render(canvas.RenderToStream);

            Assert.Equal(new[] { 4000, 2000 }, new[] { swf.Xmax, swf.Ymax });
            Assert.Equal(1, swf.FrameCount);
            Assert.Equal(new[] { 9, 48, 37, 26, 1, 0 }, swf.Tags.Select(t => t.Code));
            Assert.Equal("Hi", Swf.EditText(swf.Tags[2]));
            Assert.Equal("Arial", Encoding.UTF8.GetString(swf.Tags[1].Body, 5, swf.Tags[1].Body[4])); // the font the caller named
        }

        [Fact]
        public void SizeAndFrameRateLimitsThrow()
        {
            Assert.Throws<ArgumentOutOfRangeException>(() => new C1FlashMovie(57601, 100, true));
            Assert.Throws<ArgumentOutOfRangeException>(() => new C1FlashMovie(100, 0, true));
            C1FlashMovie movie = new C1FlashMovie(100, 100, true);
            Assert.Throws<ArgumentOutOfRangeException>(() => movie.FrameRate = 0);
            Assert.Throws<ArgumentOutOfRangeException>(() => movie.FrameRate = 121);
            Assert.Throws<ArgumentException>(() => movie.BackgroundColor = Color.Transparent);
            Assert.Throws<ArgumentOutOfRangeException>(() => Canvas(10, 10).Width = 2881);
            C1FlashSlide slide = Slide(100, 100);
            Assert.Throws<ArgumentOutOfRangeException>(() => slide.Height = 0);
            Assert.Throws<ArgumentOutOfRangeException>(() => slide.Interval = 9);
        }

        [Fact]
        public void SlideSizeDialogWritesBackOnOk()
        {
            SlideEditor editor = new SlideEditor();
            using (SlideSizeDialog dialog = new SlideSizeDialog(editor))
            {
                dialog.Show();
                Control[] c = dialog.Controls.Cast<Control>().ToArray();
                NumericUpDown width = (NumericUpDown)c.First(x => x.Name == "numWidth");
                Assert.Equal(550, width.Value);
                width.Value = 640;
                ((NumericUpDown)c.First(x => x.Name == "numHeight")).Value = 480;
                ((NumericUpDown)c.First(x => x.Name == "numDelay")).Value = 1.5m;
                ((ComboBox)c.First(x => x.Name == "cbSlideMode")).SelectedIndex = (int)SlideMode.Auto;
                c.First(x => x.Name == "panelColor").BackColor = Color.Green;
                ((Button)c.First(x => x.Name == "btnOk")).PerformClick();
                dialog.Close();
            }
            Assert.Equal(new Size(640, 480), editor.SlideSize);
            Assert.Equal(1.5m, editor.Delay);
            Assert.Equal(SlideMode.Auto, editor.SlideMode);
            Assert.Equal(Color.Green, editor.BackColor);
        }
    }
}
