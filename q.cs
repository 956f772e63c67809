using System; using System.Linq; using System.Reflection; using System.Windows.Forms;
class P { static void Main() {
  var t = typeof(FileDialog);
  foreach (var f in t.GetFields(BindingFlags.Instance|BindingFlags.NonPublic)) if (f.FieldType.IsSubclassOf(typeof(Control)) || f.FieldType==typeof(Form)) Console.WriteLine(f.Name + " : " + f.FieldType.Name);
}}
