namespace C1.C1Excel.Design
{
    using System.ComponentModel.Design;

    // Design-time support of the book component: the standard component designer.
    internal class C1XLBookDesigner : ComponentDesigner
    {
    }
}
