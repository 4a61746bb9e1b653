' Declares part of the Page user control: 79 fields, numbered 1815 through 1893, holding Path
' shapes and Canvas groups. Ten of them are Canvas groups and the rest are Path shapes. Every
' field is Friend and WithEvents, so any method of Page that names one in a Handles clause is
' attached to that element's events when the field is assigned. That method is detached again when
' the field is reassigned. Each field is Nothing until assigned, so its members cannot be used
' before then.
Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' A Path draws whatever geometry its Data property holds. Friend access lets any code in the
    ''' same assembly replace this field, and replacing it moves Handles-bound handlers to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents Path_1815 As System.Windows.Shapes.Path
    Friend WithEvents Path_1816 As System.Windows.Shapes.Path
    Friend WithEvents Path_1817 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group fields are Canvas panels. Their Children collection holds elements placed by the
    ''' Canvas.Left and Canvas.Top attached properties, and those children draw in collection order.
    ''' </summary>
    Friend WithEvents Group_1818 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1819 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1820 As System.Windows.Shapes.Path
    Friend WithEvents Path_1821 As System.Windows.Shapes.Path
    Friend WithEvents Path_1822 As System.Windows.Shapes.Path
    Friend WithEvents Path_1823 As System.Windows.Shapes.Path
    Friend WithEvents Path_1824 As System.Windows.Shapes.Path
    Friend WithEvents Path_1825 As System.Windows.Shapes.Path
    Friend WithEvents Path_1826 As System.Windows.Shapes.Path
    Friend WithEvents Path_1827 As System.Windows.Shapes.Path
    Friend WithEvents Path_1828 As System.Windows.Shapes.Path
    Friend WithEvents Path_1829 As System.Windows.Shapes.Path
    Friend WithEvents Path_1830 As System.Windows.Shapes.Path
    Friend WithEvents Path_1831 As System.Windows.Shapes.Path
    Friend WithEvents Path_1832 As System.Windows.Shapes.Path
    Friend WithEvents Path_1833 As System.Windows.Shapes.Path
    Friend WithEvents Path_1834 As System.Windows.Shapes.Path
    Friend WithEvents Path_1835 As System.Windows.Shapes.Path
    Friend WithEvents Path_1836 As System.Windows.Shapes.Path
    Friend WithEvents Path_1837 As System.Windows.Shapes.Path
    Friend WithEvents Group_1838 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1839 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1840 As System.Windows.Shapes.Path
    Friend WithEvents Group_1841 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1842 As System.Windows.Shapes.Path
    Friend WithEvents Path_1843 As System.Windows.Shapes.Path
    Friend WithEvents Path_1844 As System.Windows.Shapes.Path
    Friend WithEvents Path_1845 As System.Windows.Shapes.Path
    Friend WithEvents Path_1846 As System.Windows.Shapes.Path
    Friend WithEvents Path_1847 As System.Windows.Shapes.Path
    Friend WithEvents Path_1848 As System.Windows.Shapes.Path
    Friend WithEvents Path_1849 As System.Windows.Shapes.Path
    Friend WithEvents Path_1850 As System.Windows.Shapes.Path
    Friend WithEvents Path_1851 As System.Windows.Shapes.Path
    Friend WithEvents Path_1852 As System.Windows.Shapes.Path
    Friend WithEvents Path_1853 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Although named Line, fields 1854 through 1858 are declared as Path. Code using them must go
    ''' through Path members such as Data and Stroke, not the X1, Y1, X2 and Y2 properties of a Line
    ''' shape.
    ''' </summary>
    Friend WithEvents Line_1854 As System.Windows.Shapes.Path
    Friend WithEvents Line_1855 As System.Windows.Shapes.Path
    Friend WithEvents Line_1856 As System.Windows.Shapes.Path
    Friend WithEvents Line_1857 As System.Windows.Shapes.Path
    Friend WithEvents Line_1858 As System.Windows.Shapes.Path
    Friend WithEvents Group_1859 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1860 As System.Windows.Shapes.Path
    Friend WithEvents Group_1861 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1862 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1863 As System.Windows.Shapes.Path
    Friend WithEvents Path_1864 As System.Windows.Shapes.Path
    Friend WithEvents Path_1865 As System.Windows.Shapes.Path
    Friend WithEvents Path_1866 As System.Windows.Shapes.Path
    Friend WithEvents Path_1867 As System.Windows.Shapes.Path
    Friend WithEvents Path_1868 As System.Windows.Shapes.Path
    Friend WithEvents Path_1869 As System.Windows.Shapes.Path
    Friend WithEvents Path_1870 As System.Windows.Shapes.Path
    Friend WithEvents Path_1871 As System.Windows.Shapes.Path
    Friend WithEvents Path_1872 As System.Windows.Shapes.Path
    Friend WithEvents Path_1873 As System.Windows.Shapes.Path
    Friend WithEvents Path_1874 As System.Windows.Shapes.Path
    Friend WithEvents Path_1875 As System.Windows.Shapes.Path
    Friend WithEvents Path_1876 As System.Windows.Shapes.Path
    Friend WithEvents Path_1877 As System.Windows.Shapes.Path
    Friend WithEvents Path_1878 As System.Windows.Shapes.Path
    Friend WithEvents Path_1879 As System.Windows.Shapes.Path
    Friend WithEvents Path_1880 As System.Windows.Shapes.Path
    Friend WithEvents Path_1881 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Reading Children on this Canvas, or on any group field, before it is assigned throws a
    ''' NullReferenceException, because a WithEvents field starts as Nothing.
    ''' </summary>
    Friend WithEvents Group_1882 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1883 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1884 As System.Windows.Shapes.Path
    Friend WithEvents Path_1885 As System.Windows.Shapes.Path
    Friend WithEvents Path_1886 As System.Windows.Shapes.Path
    Friend WithEvents Path_1887 As System.Windows.Shapes.Path
    Friend WithEvents Path_1888 As System.Windows.Shapes.Path
    Friend WithEvents Path_1889 As System.Windows.Shapes.Path
    Friend WithEvents Path_1890 As System.Windows.Shapes.Path
    Friend WithEvents Path_1891 As System.Windows.Shapes.Path
    Friend WithEvents Path_1892 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Path_1893 ends the numbered run. Any further element in this range needs its own WithEvents
    ''' field before a Handles clause can name it.
    ''' </summary>
    Friend WithEvents Path_1893 As System.Windows.Shapes.Path
End Class
