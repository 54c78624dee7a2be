' VuMeter: the type that Form1 declares for its two VU meters (Vumeter1, Vumeter2). No code calls
' a member of it, so it is the class alone.
Friend Class VuMeter
End Class
