Partial Module FILE_IO_Syk

    ''' <summary>
    ''' One load case of a point: Rn* the joint (連結部), Sk* the main girder. *p and *s are the
    ''' section forces read from HRp_Data_Syk.csv, Rng and Skr the RC results, Skg the PC results.
    ''' </summary>
    Structure Syk_Hari_Data
        Dim Rnp As FILE_IO_RT.Hrg_PVal_Data
        Dim Skp As FILE_IO_RT.Hrg_PVal_Data
        Dim Rns As FILE_IO_RT.Hri_PVal_Data
        Dim Sks As FILE_IO_RT.Hri_PVal_Data
        Dim Rng As FILE_IO_RT.Selnovo_Genk_Data
        Dim Skr As FILE_IO_RT.Selnovo_Genk_Data
        Dim Skg As Syk_Genk_Data

        Dim m_dSgped As Double
        Dim m_dPpedd As Double
        Dim m_dMpedd As Double

        Sub Init()
            Rnp.Init(4)
            Skp.Init(4)
            Rns.Init()
            Sks.Init()
            Rng.Init()
            Skr.Init()
            Skg.Init()
        End Sub

        ''' <summary>
        ''' PC results of the main girder. The first index is the side (0 upper, 1 lower) unless
        ''' noted; Skg.m_dSg_* rows are the stress slots of Cal_Genk_Syk_PC_sg.
        ''' </summary>
        Structure Syk_Genk_Data
            Dim m_dx() As Double
            Dim m_dkx() As Double
            Dim m_dEps() As Double
            Dim m_iEps() As Integer
            Dim m_dTps() As Double
            Dim m_dCx(,) As Double
            Dim m_dMud() As Double
            Dim m_dMu() As Double
            Dim egMdMu() As Double
            Dim m_dM0() As Double
            Dim m_dBd() As Double
            Dim m_dBp() As Double
            Dim m_dBn() As Double
            Dim m_dVcdeg() As Double
            Dim m_dVsdeg() As Double
            Dim m_dVydeg() As Double
            Dim m_dVwdeg() As Double
            Dim egVdVyd() As Double
            Dim egVdVwd() As Double

            Dim m_dSg_ej(,) As Double                   '(slot, 0:upper 1:lower)
            Dim m_iSg_hk As Integer                     'one past the last m_dSg_hk slot
            Dim m_dGm_hk(,) As Double
            Dim m_dMg_hk(,) As Double
            Dim m_dSg_hk(,,) As Double                  '(slot, 0:upper 1:lower, case)
            Dim m_dSg_c(,) As Double                    '(0:upper 1:lower, case)
            Dim m_dDSgej() As Double
            Dim m_dDSghk() As Double
            Dim m_dDSgmax As Double
            Dim m_dSgxp As Double
            Dim m_dTaud As Double
            Dim m_dSG_I As Double

            Dim Dd As Double
            Dim Cd As Double
            Dim CdClim As Double

            Dim Sgcehg() As Double
            Dim Sgpehg() As Double
            Dim Sgchhg(,) As Double
            Dim Sgphhg(,) As Double
            Dim nnsh(,) As Double
            Dim Num(,) As Integer
            Dim Nsh(,) As Double
            Dim nmis(,,) As Double
            Dim nmic(,,) As Double
            Dim Bc() As Double
            Dim Njc(,) As Double
            Dim Njs(,) As Double
            Dim Fcrd(,) As Double
            Dim hgSgFcrd(,) As Double

            ''' <summary>
            ''' The stress slots run to 7: Cal_Genk_Syk_PC_sg fills one per segment of nKs, at most
            ''' 7, after slot 0.
            ''' </summary>
            Sub Init()
                ReDim m_dx(1), m_dkx(1), m_dEps(1), m_iEps(1), m_dTps(1), m_dCx(1, 2), m_dMud(1), m_dMu(1), egMdMu(1)
                ReDim m_dM0(1), m_dBd(1), m_dBp(1), m_dBn(1), m_dVcdeg(1), m_dVsdeg(1), m_dVydeg(1), m_dVwdeg(1)
                ReDim egVdVyd(1), egVdVwd(1)
                ReDim m_dSg_ej(6, 1), m_dGm_hk(7, 1), m_dMg_hk(7, 1), m_dSg_hk(7, 1, 1), m_dSg_c(1, 1)
                ReDim m_dDSgej(6), m_dDSghk(7)
                ReDim Sgcehg(1), Sgpehg(1), Sgchhg(1, 1), Sgphhg(1, 1), nnsh(1, 1)
                ReDim Num(1, 1), Nsh(1, 100), nmis(1, 100, 1), nmic(1, 100, 1)
                ReDim Bc(1), Njc(1, 1), Njs(1, 1), Fcrd(1, 1), hgSgFcrd(1, 1)
            End Sub
        End Structure

    End Structure

End Module
