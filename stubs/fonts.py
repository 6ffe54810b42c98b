# Stand-in fonts, not the real ones: Debian's DejaVu Sans (Latin only) under each name of Form3's font lists, and Lohit Gurmukhi under the name Raavi, installed for the user.
# Mono reports a font that is not installed under the name of the family that stands in for it, so Slow Convert would match no character.
# Run with Debian's python3 and python3-fonttools: /usr/bin/python3 stubs/fonts.py
import io, os, re, subprocess
from fontTools import subset
from fontTools.ttLib import TTFont

here = os.path.dirname(os.path.abspath(__file__))
with open(os.path.join(here, "..", "src", "Form3.Designer.vb"), encoding="utf-8") as designer:
    line = next(l for l in designer if "ToolStripComboBox2.Items.AddRange" in l)
names = sorted(set(re.findall(r'"([^"]+)"', line)))
target = os.path.expanduser("~/.local/share/fonts/stand-ins")
os.makedirs(target, exist_ok=True)

latin = TTFont("/usr/share/fonts/truetype/dejavu/DejaVuSans.ttf")
subsetter = subset.Subsetter(subset.Options())
subsetter.populate(unicodes=list(range(0x20, 0x250)) + list(range(0x2C6, 0x2DD)) + list(range(0x2000, 0x2070)))
subsetter.subset(latin)
latin_bytes = io.BytesIO()
latin.save(latin_bytes)


def fit_line_height(font):
    # Lohit Gurmukhi's lines are taller than Raavi's, and Mono draws nothing in a label too low for a line.
    scale = font["head"].unitsPerEm / latin["head"].unitsPerEm
    for table, fields in (("hhea", ("ascent", "descent", "lineGap")),
                          ("OS/2", ("sTypoAscender", "sTypoDescender", "sTypoLineGap", "usWinAscent", "usWinDescent"))):
        for field in fields:
            setattr(font[table], field, round(getattr(latin[table], field) * scale))


for name in names:
    if name == "Raavi":
        font = TTFont("/usr/share/fonts/truetype/lohit-punjabi/Lohit-Gurmukhi.ttf")
        fit_line_height(font)
    else:
        font = TTFont(io.BytesIO(latin_bytes.getvalue()))
    plain = re.sub(r"[^A-Za-z0-9_-]", "", name)
    table = font["name"]
    table.names = [r for r in table.names if r.nameID not in (16, 17, 21, 22)]
    for record in table.names:
        if record.nameID in (1, 4):
            record.string = name
        elif record.nameID == 2:
            record.string = "Regular"
        elif record.nameID in (3, 6):
            record.string = plain
    font.save(os.path.join(target, plain + ".ttf"))

subprocess.run(["fc-cache", "-f", target], check=True)
print(len(names), "stand-in fonts in", target)
