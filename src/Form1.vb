''' <summary>
''' Turns a form of link labels into a launcher for fixed web addresses. Each LinkClicked handler
''' that carries a Handles clause is bound to one label and passes one hard-coded address string to
''' Process.Start. Process.Start asks the Windows shell to open that address with the program
''' registered for its scheme, normally the default browser. No state is shared between handlers and
''' nothing is kept on the form, so clicks may come in any order and each click launches on its own.
''' Which label opens which address is set only by pairing a Handles clause with its string literal,
''' so method names and their order in the class carry no meaning.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' A click anywhere in LinkLabel1's link area raises LinkClicked. Neither e.Link nor sender is
    ''' read, so even a label with several link ranges opens this one address. The Handles clause
    ''' needs LinkLabel1 to be a WithEvents member of Form1, so renaming the control means renaming
    ''' it in this clause as well.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start with one string argument uses shell execution under .NET Framework
        ' defaults, which resolves the https scheme to the registered handler. The returned
        ' Process is discarded, and it may be Nothing when an already running browser takes the
        ' request. Nothing here catches the Win32Exception raised when no handler is registered,
        ' so that exception propagates out of the event on the UI thread.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/15WV50NV14Yae5CxmRLKVfk9G5XDOphn_/view?usp=sharing")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1t_WC3sHNk-WXoh3H0eCiDy6pUyCnvDNo/view?usp=sharing")

    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' LinkVisited is never set, so after a click the label keeps its unvisited colour and
        ' shows no sign that this address was already opened.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1xD3yfU0SSThRVw2HhwCJI8j28EP6-ktb/view?usp=sharing")

    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' Each click calls the shell again. Two quick clicks open the address twice, because no
        ' flag or timer guards against repeats.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1DuMSVoeF0xHAp9k_Xq-rY-dqbrMd4_J0/view?usp=sharing")
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        ' The call runs synchronously on the UI thread only while the shell resolves and hands off
        ' the address. It does not wait for the page to load, so the form stays responsive once
        ' the handoff returns.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1SmwpkGXhWrI-svP69IgFfMC__82039sP/view?usp=sharing")
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        ' Every file address follows one pattern: a fixed prefix, an identifier, then a view path
        ' and query. Each literal is written out in full, so editing one label's target means
        ' replacing its whole string.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1w2S3MRMaVvxDsuG2j0H0q9sbxxiffTC0/view?usp=sharing")
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1kk8hzqCjserG8D4BtWAAQRlQscVeb9lK/view?usp=sharing")
    End Sub

    Private Sub LinkLabel8_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        ' The blank lines inside some handlers, as in earlier ones, have no effect; every body is
        ' the single Process.Start call.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1WgqlaAncpKmuvI7CPxVvYFHwZy-l759c/view?usp=sharing")
    End Sub

    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1ff-IPkiwAtsfO33CADlygyhzBI-0XEo3/view?usp=sharing")
    End Sub

    Private Sub LinkLabel10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1YY9ufHVj8YID1YG4Y2G4i6DJZnikH2DF/view?usp=sharing")
    End Sub

    Private Sub LinkLabel11_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        ' Handlers are independent. Changing or removing this one affects only LinkLabel11, since
        ' no other method reads its address or calls it.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/11KwYr62ofuK39JyPv4krdbHmJ78gYP6c/view?usp=sharing")
    End Sub

    Private Sub LinkLabel12_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1X2uOEn_eaUTtve7xi5kbDaN3pf1xgqmP/view?usp=sharing")
    End Sub

    Private Sub LinkLabel13_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1irRdDTp-gEl5h9YL6XZ32t1keef1SIgz/view?usp=sharing")
    End Sub

    Private Sub LinkLabel14_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1R297XyqWz7YqUszOiWvGGZAgk7EK-6EY/view?usp=sharing")
    End Sub

    Private Sub LinkLabel19_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        ' Unlike the file-view addresses around it, this one points at a channel page rather than
        ' a single file. It still goes through the same shell launch, so it has the same error
        ' behaviour.
        System.Diagnostics.Process.Start("https://www.youtube.com/c/evbetra")
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub LinkLabel20_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        ' Handles names only LinkLabel20.LinkClicked. Visual Basic allows several comma-separated
        ' events after Handles, which would route more labels to this address, but each handler
        ' here names exactly one.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/19OAZu7BBrYyLzuM3VyimrrofGnZ-Yg3F/view?usp=sharing")
    End Sub

    Private Sub LinkLabel21_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1lhY91AVfztOVWo9bolctOefTWPdMpLZ1/view?usp=sharing")
    End Sub

    Private Sub LinkLabel22_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1_tuYv32c02yZRUC8LxCWUNZvUrt5f4v3/view?usp=sharing")
    End Sub

    Private Sub LinkLabel23_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1c84GITpTQGgz1yJA1kDO14B5ZusnBAsN/view?usp=sharing")
    End Sub

    Private Sub LinkLabel24_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        ' With shell execution, the working directory and the environment of the launched browser
        ' come from the shell's handling, not from this form. Nothing in this call passes
        ' arguments beyond the address itself.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1cksURtiqXWb5OrUdAvzVATpGhGED_hjl/view?usp=sharing")
    End Sub

    Private Sub LinkLabel25_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1iGsJRPT1gorElLRPOQBlP7_XDuKEtbYc/view?usp=sharing")
    End Sub

    Private Sub LinkLabel26_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/19IKePW49lYE--sScWqAFwJGsobLKA7B_/view?usp=sharing")
    End Sub

    Private Sub LinkLabel27_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/13-rIcBDiu2dzO8h_qyUjDZYMxPSGIVto/view?usp=sharing")
    End Sub

    Private Sub LinkLabel28_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel28.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1rMJ-whiLT-DPcvzSBoCLcN0JlLAiSho_/view?usp=sharing")
    End Sub

    Private Sub LinkLabel29_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        ' If the address string were empty, the call would have nothing to resolve and would throw
        ' before any browser starts. Every literal in this class is non-empty.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1lzjE_ZpqE1QIUBtRN7DqgfYsDLS9TzqC/view?usp=sharing")
    End Sub

    Private Sub LinkLabel30_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1twewA3mgGS1vC9DB1GWAYgjrHRZUlJU6/view?usp=sharing")
    End Sub

    Private Sub LinkLabel31_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1HYhQyrdklrgvpWVSvWbmt-2OGTVvje0Z/view?usp=sharing")
    End Sub

    Private Sub LinkLabel32_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/12hd5i1r-NJltV2d4vGTBxb1Mz2cPV_8-/view?usp=sharing")
    End Sub

    Private Sub LinkLabel33_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel33.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1vGma9qcPGF5rmFq5suatAAEWCGFbFqhA/view?usp=sharing")
    End Sub

    Private Sub LinkLabel34_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel34.LinkClicked
        ' Event order is decided by the framework: LinkClicked fires after the mouse is released
        ' over the link area, or when Enter or Space is pressed while the label has focus.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/13bapmCOgb8jctfl_GM50C2w5pUhuDVEL/view?usp=sharing")
    End Sub

    Private Sub LinkLabel35_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel35.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1T0GUlV0Ig2JpuNNMu8LkPlWvGfGWyuWU/view?usp=sharing")
    End Sub

    Private Sub LinkLabel36_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel36.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1M0zGVA--AbY_htLor2Hz9TNMmPmE566W/view?usp=sharing")
    End Sub

    Private Sub LinkLabel37_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel37.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1BPJCwyQlnwLufgzXklmRZu2y9jH5EGnJ/view?usp=sharing")
    End Sub

    Private Sub LinkLabel38_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1qUZz31yqjRT_jpcIBg2LoAfEyG56ftY5/view?usp=sharing")

    End Sub

    Private Sub LinkLabel39_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel39.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/12wHGHPLsElHV6wlx7HCOsTsN8cMRUsdC/view?usp=sharing")
    End Sub

    Private Sub LinkLabel40_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel40.LinkClicked
        ' Keyboard activation reaches this handler the same way as a mouse click, because
        ' LinkLabel raises the same LinkClicked event for both.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1iJOlcs46dwd547MOOn1X7n17UPf_E4tC/view?usp=sharing")
    End Sub

    Private Sub LinkLabel41_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel41.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/16xequk_A9tZ3gs0CSCxQBMatEcCqxQaZ/view?usp=sharing")
    End Sub

    ''' <summary>
    ''' Its Handles clause binds this method to LinkLabel38. The _1 suffix keeps its name distinct
    ''' from the method named LinkLabel38_LinkClicked above, which carries no Handles clause, so
    ''' this method decides where LinkLabel38 leads.
    ''' </summary>
    Private Sub LinkLabel38_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel38.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/13xOWt8hwwnM-nsNMYT1omwt-hKFR_K8Q/view?usp=sharing")
    End Sub

    Private Sub LinkLabel42_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel42.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1qXlYCno5uD80OvAa1vL_T5JJxn0OQP8U/view?usp=sharing")

    End Sub

    ''' <summary>
    ''' LinkLabel44's handler sits before LinkLabel43's in the class. Placement does not matter,
    ''' because each Handles clause, not source order, decides which label triggers which address.
    ''' </summary>
    Private Sub LinkLabel44_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel44.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/13AbdgcOa9C9Z2VXlVBYrKd-vou93iQ_x/view?usp=sharing")
    End Sub

    Private Sub LinkLabel43_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel43.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1fnkjjCsPzJGCmkCAGkSTKDjdaUDUCKaS/view?usp=sharing")
    End Sub

    Private Sub LinkLabel47_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel47.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1G8VCbbrRECBdQAYpa5_M_NF6p_bgBu4X/view?usp=sharing")
    End Sub

    ''' <summary>
    ''' As with 44 and 43, LinkLabel47 and LinkLabel46 appear out of numeric order. Before editing
    ''' an address, check the Handles clause rather than the method's position, because a swap would
    ''' quietly send one label to the other's file.
    ''' </summary>
    Private Sub LinkLabel46_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel46.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1xklCzS2FC4U05l7XrywQdsME1hq7r1P9/view?usp=sharing")
    End Sub

    Private Sub LinkLabel48_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel48.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1t3wcqVRV7kSaqKCNt3ZuoZ2Q16H3UsJN/view?usp=sharing")
    End Sub

    Private Sub LinkLabel49_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel49.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1FHpYPs6R8oGaPtD6GIGjNa-_QaK34PO-/view?usp=sharing")
    End Sub

    Private Sub LinkLabel50_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel50.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/16lD-s9M_bUDgsPjlq3CDdIXkhKLORKAG/view?usp=sharing")
    End Sub

    Private Sub LinkLabel51_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel51.LinkClicked
        ' Before Process.Start is called, the address is not validated or checked for
        ' reachability. A removed or unshared file still opens a browser page, and the outcome is
        ' shown there rather than in the form.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1C3ZgYAqeobVAYqgHhxuiTcdWU67_60_k/view?usp=sharing")
    End Sub

    Private Sub LinkLabel52_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel52.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1DJU0LuygC6fEPST-36fAmxSvqE8JHDs5/view?usp=sharing")
    End Sub

    Private Sub LinkLabel53_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel53.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1Zy7Z8aiTHZyU57XRmjaM2tcXtORfqJkN/view?usp=sharing")
    End Sub

    Private Sub LinkLabel54_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel54.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/14vCthzfkUL4W2ODIj3l-JNkaWdE85L8C/view?usp=sharing")
    End Sub

    Private Sub LinkLabel55_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel55.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1j91_LmBUlOs-PJ20mdxSPD2Z3hQ5QdO0/view?usp=sharing")
    End Sub

    Private Sub LinkLabel56_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel56.LinkClicked
        ' Exceptions from the shell call, such as a missing scheme handler or a blocked launch,
        ' arrive as exceptions from Process.Start. Wrapping the call in Try would keep a failed
        ' launch from reaching the application's unhandled-exception handling.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1dgPG0-VXXu_aPE1tbUc7xb3LOo2JX4dG/view?usp=sharing")
    End Sub

    Private Sub LinkLabel57_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel57.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1ML_JSEYGQOqFfnCeQUYrKhRQTBqGAtmF/view?usp=sharing")
    End Sub

    Private Sub LinkLabel58_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel58.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1P4gMlQ7Qa0V7ahGx0NJmrRkcABrfv0xS/view?usp=sharing")
    End Sub

    Private Sub LinkLabel59_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel59.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1FjQr46kx3yOhxSRZMt45fwp67fwgFo72/view?usp=sharing")
    End Sub

    Private Sub LinkLabel60_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel60.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1Ku47mxUAllxdxNOMb0UMeFHDcr2L5L_z/view?usp=sharing")
    End Sub

    Private Sub LinkLabel61_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel61.LinkClicked
        ' Under .NET Core and later runtimes, ProcessStartInfo.UseShellExecute defaults to False.
        ' There, Process.Start with a bare address tries to run it as an executable and throws.
        ' The single-string call used throughout this class depends on the .NET Framework default.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1mj6RHu39Y0QlYB12GN_zBeCa5MgGtux2/view?usp=sharing")
    End Sub

    Private Sub LinkLabel62_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel62.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1PISZ_sastTnBfdoUzday4KGxXow8bbwy/view?usp=sharing")
    End Sub

    Private Sub LinkLabel63_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel63.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/11WpCmKMhJTMKL0s36VNsiJsRHV5XBPb1/view?usp=sharing")
    End Sub

    Private Sub LinkLabel64_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel64.LinkClicked
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/10z0-G5luPMpfLdc2aASlRNNPkDe4VMhF/view?usp=sharing")
    End Sub

    Private Sub LinkLabel65_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel65.LinkClicked
        ' To add a link, declare another WithEvents LinkLabel and write a handler whose Handles
        ' clause names it, following this one. Without that clause, clicking the new label does
        ' nothing.
        System.Diagnostics.Process.Start("https://drive.google.com/file/d/1NloTzOoV0BVRtUXoAAI1O-jeV_wqzK_9/view?usp=sharing")
    End Sub
End Class
