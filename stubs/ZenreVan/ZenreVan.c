/*
 * ZenreVan.c - a plain stand-in for the coil maker's native engine "ZenreVan" (a Windows DLL that
 * cannot be had). It is written from the callers in RE/src (ZenreVanFunctions.vb declarations,
 * the frmMain and frmMonorec calculation handlers, FrmAll.vb, CoilData.vb) and has only the exports
 * they call.
 * Every result is worked out from the inputs with textbook relations: face area and fin/tube
 * surfaces from the geometry, Magnus saturation pressure for humid air, barometric formula for the
 * altitude, Gray-Webb j/f factors and Schmidt fin efficiency on the air side, Gnielinski and Shah
 * on the tube side, epsilon-NTU (dry) and Braun-Mitchell-Klein (wet coil) for the exchange,
 * Lee-Kesler and Pitzer for refrigerant saturation. It is not the maker's engine.
 * Build: gcc -shared -fPIC -O2 -o libZenreVan.so stubs/ZenreVan/ZenreVan.c -lm
 * Units as the callers use them: lengths in mm in, m out; flows m3/s; capacity W; pressures Pa
 * (evaporating/condensing pressure kPa); humidity as a fraction. Return 0 = success, else the codes
 * that ZenreVanFunctions.CheckReturnValue knows.
 */
#include <math.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

#define EXPORT __attribute__((visibility("default")))
#define MAXRANK 12

/* ---------------------------------------------------------------- data of the parts ---------- */
typedef struct { int code; const char *name; double tstep, rstep, od; } Geo;   /* mm */
static const Geo GEOS[] = {
    {1, "S22-8", 25, 22, 8.0}, {2, "S22-10", 25, 22, 9.52}, {3, "S30-12", 35, 30, 12.0},
    {4, "S22-7", 25, 22, 7.0}, {9, "L35-10", 35, 35, 9.52}, {11, "S35-12", 40.5, 35, 12.0},
    {12, "L35-12", 35, 35, 12.0}, {16, "S36-16", 42, 36, 15.88}, {17, "S60-16", 60, 60, 15.88},
    {18, "L50-16", 50, 50, 15.88}, {19, "S50-16", 50, 50, 15.88}, {20, "S35-16", 40, 35, 15.88},
    {21, "L35-16", 35, 35, 15.88}, {23, "S22-3", 19, 22, 5.0}, {24, "52017", 20, 17, 7.0},
    {25, "51916", 19, 16, 7.0}, {26, "51816", 18, 16, 7.0}, {27, "52522", 25, 22, 9.52},
    {28, "52512", 25, 12, 5.0}, {29, "52525", 25, 25, 9.52}, {30, "51913", 19.05, 13, 5.0},
    {31, "S30-12.0", 35, 30, 12.0}};

/* tube: material (CU copper, CR inner-grooved copper, CX cupronickel, AL aluminium, IN stainless), wall mm */
typedef struct { int code; const char *mat; double wall; } Tube;
static const Tube TUBES[] = {
    {1, "CU", .28}, {2, "CU", .30}, {3, "CU", .35}, {4, "CU", .50}, {5, "CR", .33}, {6, "CX", .36},
    {7, "CU", .25}, {8, "CR", .40}, {11, "CU", .32}, {12, "CU", .35}, {13, "CU", .50}, {14, "CR", .32},
    {15, "CR", .35}, {16, "CR", .50}, {17, "AL", .60}, {18, "AL", .80}, {19, "IN", .50}, {20, "CU", .70},
    {21, "CR", .31}, {22, "CU", .41}, {23, "CU", .23}, {24, "CR", .21}, {25, "CR", .23}, {26, "CU", .40},
    {27, "CU", .27}};

/* fin: A aluminium, P pre-painted aluminium, I hydrophilic aluminium, C copper, S tinned copper; mm */
typedef struct { int code; char mat; double th; } Fin;
static const Fin FINS[] = {
    {1, 'A', .10}, {2, 'A', .11}, {3, 'A', .12}, {4, 'A', .15}, {5, 'A', .18}, {6, 'P', .10}, {7, 'P', .12},
    {8, 'P', .15}, {9, 'I', .10}, {10, 'C', .10}, {11, 'S', .10}, {21, 'A', .12}, {22, 'A', .15},
    {23, 'A', .18}, {24, 'A', .20}, {25, 'A', .23}, {26, 'A', .25}, {27, 'P', .12}, {28, 'P', .20},
    {29, 'A', .14}, {30, 'P', .15}};

/* fin spacing codes 1..15 of the dialogs, 16 = 1.4 mm, 21 = free value */
static const double PITCH[] = {0, 1.6, 1.8, 2.0, 2.1, 2.3, 2.5, 2.8, 3.0, 3.2, 3.6, 4.0, 4.2, 5.0, 5.5, 6.0, 1.4};

/* water and brines (codes 1..11 of frmFluidHeating): change of cp, density, viscosity exponent and
 * conductivity per unit mass fraction of the additive */
typedef struct { const char *name; double dcp, drho, visc, dk; } Brine;
static const Brine BRINES[] = {
    {"", 0, 0, 0, 0}, {"Water", 0, 0, 0, 0}, {"Ethylene glycol", 2100, 140, 2.5, .60},
    {"Propylene glycol", 1900, 80, 3.5, .65}, {"Pekasol 50", 1700, 300, 2.0, .40},
    {"Pekasol L", 1800, 250, 2.2, .45}, {"Glykosol", 2000, 120, 2.8, .60}, {"Tyfoxit", 1600, 400, 2.0, .40},
    {"Tyfoxit F", 1700, 350, 2.2, .45}, {"Hycool", 1600, 450, 1.8, .40}, {"User fluid", 0, 0, 0, 0},
    {"Ethanol", 1500, -120, 3.0, .60}};

/* refrigerants (codes of frmFreon): M g/mol, Tc K, Pc bar, acentric factor, cp liquid/vapour kJ/kgK,
 * liquid density kg/m3, liquid viscosity mPa s, liquid conductivity W/mK */
typedef struct { int code; const char *name; double M, Tc, Pc, w, cpl, cpv, rhol, mul, kl; } Refr;
static const Refr REFRS[] = {
    {1, "R718", 18.02, 647.1, 220.6, .344, 4.18, 1.90, 998, .90, .60},
    {2, "R717", 17.03, 405.4, 113.3, .256, 4.60, 2.70, 640, .16, .50},
    {3, "R744", 44.01, 304.1, 73.8, .225, 2.50, 1.60, 930, .10, .11},
    {4, "R22", 86.47, 369.3, 49.9, .221, 1.17, .72, 1210, .20, .090},
    {5, "R123", 152.9, 456.8, 36.6, .282, 1.00, .70, 1460, .41, .080},
    {6, "R134a", 102.0, 374.2, 40.6, .327, 1.34, .90, 1240, .22, .085},
    {7, "R152a", 66.05, 386.4, 45.2, .275, 1.75, 1.05, 930, .19, .100},
    {8, "R404A", 97.6, 345.3, 37.3, .293, 1.40, .95, 1120, .16, .070},
    {9, "R407C", 86.2, 359.3, 46.3, .363, 1.45, .95, 1180, .17, .090},
    {10, "R410A", 72.6, 344.5, 49.0, .296, 1.55, 1.15, 1120, .14, .100},
    {11, "R507A", 98.9, 343.8, 37.1, .286, 1.42, .95, 1130, .16, .070},
    {12, "R290", 44.1, 369.9, 42.5, .152, 2.55, 1.75, 510, .11, .100},
    {15, "R1234yf", 114.0, 367.9, 33.8, .276, 1.30, .95, 1130, .17, .070},
    {16, "R448A", 86.3, 356.7, 46.6, .300, 1.40, .95, 1150, .17, .080},
    {17, "R449A", 87.2, 355.8, 44.5, .300, 1.40, .95, 1150, .17, .080},
    {18, "R407F", 82.1, 355.5, 47.5, .300, 1.45, 1.00, 1150, .16, .090},
    {19, "R1233zd(E)", 130.5, 439.6, 36.2, .305, 1.20, .85, 1280, .40, .080},
    {20, "R32", 52.02, 351.3, 57.8, .277, 1.80, 1.45, 980, .12, .130},
    {21, "R455A", 87.5, 358.6, 46.9, .300, 1.40, .95, 1100, .16, .090},
    {22, "R452A", 103.5, 348.2, 40.1, .300, 1.30, .92, 1180, .16, .070},
    {23, "R245fa", 134.0, 427.2, 36.5, .378, 1.30, .92, 1340, .40, .085},
    {24, "R513A", 108.4, 367.4, 37.7, .300, 1.35, .92, 1160, .19, .075},
    {25, "R1234ze(E)", 114.0, 382.5, 36.4, .313, 1.38, .92, 1170, .20, .080},
    {26, "R417A", 106.8, 360.2, 40.4, .300, 1.35, .90, 1160, .18, .075}};

#define N(a) ((int)(sizeof(a) / sizeof((a)[0])))
static const Geo *find_geo(int c) { for (int i = 0; i < N(GEOS); i++) if (GEOS[i].code == c) return &GEOS[i]; return NULL; }
static const Tube *find_tube(int c) { for (int i = 0; i < N(TUBES); i++) if (TUBES[i].code == c) return &TUBES[i]; return NULL; }
static const Fin *find_fin(int c) { for (int i = 0; i < N(FINS); i++) if (FINS[i].code == c) return &FINS[i]; return NULL; }
static const Refr *find_refr(int c) { for (int i = 0; i < N(REFRS); i++) if (REFRS[i].code == c) return &REFRS[i]; return NULL; }
static int clampi(int v, int lo, int hi) { return v < lo ? lo : v > hi ? hi : v; }

/* ---------------------------------------------------------------- humid air (Magnus) -------- */
static double psat(double T) { return 610.94 * exp(17.625 * T / (T + 243.04)); }
static double xsat(double T, double p) { double ps = fmin(psat(T), 0.99 * p); return 0.622 * ps / (p - ps); }
static double x_of(double T, double rh, double p) { double pv = rh * psat(T); return 0.622 * pv / (p - pv); }
static double rh_of(double T, double x, double p) { return fmin(1.0, p * x / (0.622 + x) / psat(T)); }
static double tdew(double x, double p) { double a = log(fmax(p * x / (0.622 + x), 1e-3) / 610.94); return 243.04 * a / (17.625 - a); }
static double h_of(double T, double x) { return 1006 * T + x * (2501e3 + 1860 * T); }   /* J/kg dry air */
static double hsat(double T, double p) { return h_of(T, xsat(T, p)); }
static double t_hsat(double h, double p)
{
    double lo = -60, hi = 100;
    for (int i = 0; i < 60; i++) { double m = (lo + hi) / 2; if (hsat(m, p) < h) lo = m; else hi = m; }
    return (lo + hi) / 2;
}
/* altitude: GetAMSLForDLLCall adds 1e9 when the licence allows more than 2000 m */
static int altitude(double amsl, double *z)
{
    int above = amsl >= 5e8;
    if (above) amsl -= 1e9;
    *z = amsl;
    return !(amsl < -500 || amsl > (above ? 6000 : 2000));
}
static double p_alt(double z) { return 101325 * pow(1 - 2.25577e-5 * z, 5.25588); }

/* ---------------------------------------------------------------- effectiveness ------------- */
static double eps_cf(double ntu, double cr)
{
    if (cr < 1e-9) return 1 - exp(-ntu);
    if (fabs(1 - cr) < 1e-6) return ntu / (1 + ntu);
    double e = exp(-ntu * (1 - cr));
    return (1 - e) / (1 - cr * e);
}
static double eps_xf(double ntu, double cr)
{
    if (cr < 1e-9) return 1 - exp(-ntu);
    return 1 - exp(pow(ntu, 0.22) / cr * (exp(-cr * pow(ntu, 0.78)) - 1));
}
/* one row is plain cross flow; many rows in counter-cross flow approach counter flow */
static double eps_coil(double ntu, double cr, int rows)
{
    double a = eps_cf(ntu, cr), b = eps_xf(ntu, cr);
    return a - (a - b) / (rows < 1 ? 1 : rows);
}

/* ---------------------------------------------------------------- the coil ------------------ */
typedef struct {
    const Geo *g; const Tube *t; const Fin *f;
    double L, H, St, Sl, Do, Di, s, tf, kf, rf, kt, rt, gH, gF, airH, airF, foul;
    int Nt, Nr, skip, ntubes, stag;
    double Aface, Af, Ao, Ai, Amin, Rw, vol, wt;
} Coil;

static int setup_coil(Coil *c, int geometry, int tubes, int fsp, double freefsp, int fin, int turbo,
                      int ripple, double Lmm, double Hmm, int skip, double foul)
{
    memset(c, 0, sizeof *c);
    if (!(c->g = find_geo(geometry))) return 1007;
    if (!(c->t = find_tube(tubes))) return 1017;
    double pitch;
    if (fsp == 21) { if (freefsp <= 0.5 || freefsp > 20) return 1019; pitch = freefsp; }
    else if (fsp >= 1 && fsp <= 16) pitch = PITCH[fsp];
    else return 1018;
    if (!(c->f = find_fin(fin))) return 1020;
    if (Lmm <= 0 || Lmm > 9999) return 1008;
    if (Hmm < c->g->tstep || Hmm > 6000) return 1009;
    if (foul < 0 || foul > 0.01) return 1024;
    c->L = Lmm / 1000; c->H = Hmm / 1000;
    c->St = c->g->tstep / 1000; c->Sl = c->g->rstep / 1000; c->Do = c->g->od / 1000;
    c->Di = c->Do - 2 * c->t->wall / 1000;
    c->s = pitch / 1000; c->tf = c->f->th / 1000;
    int cu = c->f->mat == 'C' || c->f->mat == 'S';
    c->kf = cu ? 385 : 204; c->rf = cu ? 8930 : 2700;
    const char *m = c->t->mat;
    c->kt = !strcmp(m, "AL") ? 204 : !strcmp(m, "IN") ? 16 : !strcmp(m, "CX") ? 50 : 390;
    c->rt = !strcmp(m, "AL") ? 2700 : !strcmp(m, "IN") ? 7900 : 8930;
    c->gH = !strcmp(m, "CR") ? 1.6 : 1.0; c->gF = !strcmp(m, "CR") ? 1.3 : 1.0;
    c->airH = (turbo ? 1.25 : 1.0) * (ripple ? 1.1 : 1.0);
    c->airF = (turbo ? 1.35 : 1.0) * (ripple ? 1.15 : 1.0);
    c->stag = c->g->name[0] != 'L';
    c->foul = foul;
    c->Nt = (int)floor(Hmm / c->g->tstep + 1e-6);
    c->skip = skip;
    if (skip < 0 || skip >= c->Nt) return 1032;
    c->Aface = c->L * c->H;
    c->Amin = c->Aface * (1 - c->Do / c->St) * (1 - c->tf / c->s);
    return 0;
}

/* surfaces, wall resistance, inner volume and dry weight for a number of rows */
static void coil_rows(Coil *c, int rows)
{
    c->Nr = rows;
    c->ntubes = c->Nt * rows - c->skip;
    if (c->ntubes < 1) c->ntubes = 1;
    double Hc = c->Nt * c->St, D = rows * c->Sl, nfins = c->L / c->s, tw = (c->Do - c->Di) / 2;
    c->Af = 2 * nfins * (Hc * D - c->ntubes * M_PI * c->Do * c->Do / 4);
    c->Ao = c->Af + c->ntubes * M_PI * c->Do * c->L * (1 - c->tf / c->s);
    c->Ai = c->ntubes * M_PI * c->Di * c->L;
    c->Rw = log(c->Do / c->Di) / (2 * M_PI * c->kt * c->L * c->ntubes);
    c->vol = c->ntubes * M_PI * c->Di * c->Di / 4 * c->L * 1000;                       /* dm3 */
    c->wt = c->ntubes * M_PI * (c->Do - tw) * tw * c->L * c->rt + c->Af / 2 * c->tf * c->rf
            + 2 * (Hc + c->L) * (D + 0.04) * 1.5e-3 * 7850;                           /* tubes, fins, casing */
}

/* air side: Gray-Webb j and f factors, Schmidt's equivalent circular fin */
static void airside(const Coil *c, double mdot, double T, double p, double *ho, double *eta, double *dp)
{
    double mu = 1.81e-5 * pow((T + 273.15) / 293.15, 0.7), rho = p / (287.06 * (T + 273.15));
    double G = mdot / c->Amin, Re = fmax(G * c->Do / mu, 50);
    double j = 0.14 * pow(Re, -0.328) * pow(c->St / c->Sl, -0.502) * pow(c->s / c->Do, 0.0312) * (c->stag ? 1 : 0.8);
    double f = 1.3 * 0.508 * pow(Re, -0.521) * pow(c->St / c->Do, 1.318) * (c->stag ? 1 : 0.75);
    *ho = j * G * 1006 / pow(0.71, 2.0 / 3) * c->airH;
    double ro = c->Do / 2, XM = c->St / 2;
    double XL = c->stag ? sqrt(XM * XM + c->Sl * c->Sl) / 2 : c->Sl / 2;
    double req = c->stag ? 1.27 * XM / ro * sqrt(XL / XM - 0.3) : 1.28 * XM / ro * sqrt(XL / XM - 0.2);
    if (req < 1.01) req = 1.01;
    double z = sqrt(2 * *ho / (c->kf * c->tf)) * ro * (req - 1) * (1 + 0.35 * log(req));
    *eta = 1 - c->Af / c->Ao * (1 - tanh(z) / z);
    *dp = f * (c->Ao / c->Amin) * G * G / (2 * rho) * c->airF;
}

/* tube side: Gnielinski (laminar 3.66, blended 2300..4000), Petukhov friction */
static double nu_turb(double Re, double Pr)
{
    double f = pow(0.79 * log(Re) - 1.64, -2);
    return (f / 8) * (Re - 1000) * Pr / (1 + 12.7 * sqrt(f / 8) * (pow(Pr, 2.0 / 3) - 1));
}
static double tube_h(double Re, double Pr, double k, double Di)
{
    double nu = Re < 2300 ? 3.66 : Re < 4000 ? 3.66 + (nu_turb(4000, Pr) - 3.66) * (Re - 2300) / 1700 : nu_turb(Re, Pr);
    return fmax(nu, 3.66) * k / Di;
}
static double tube_f(double Re) { return Re < 2300 ? 64 / fmax(Re, 1) : pow(0.79 * log(Re) - 1.64, -2); }

/* ---------------------------------------------------------------- one calculation ----------- */
typedef struct {
    int mode, refr, heat;          /* mode 1 heating, 2 cooling, 3 condensing, 4 evaporating; heat: air is heated */
    Coil c;
    double p, Ta, rh, xa, Vair, ma; /* air: Pa, degC, fraction, kg/kg, m3/s, kg/s dry air */
    int fluid; double conc, ucp, urho, umu, uk;
    const Refr *rf; double Tsat, sh, sc, Tliq;
    int Ncg, hcode, hconf; double dpmax, sf, fdeh, lc;
} Ctx;

typedef struct { double Q, Ta, xa, Tf, mw, shf; int wet; } Res;
typedef struct {
    Res r, rmax; int Nc;
    double Tin, Vf, mf, v, dp, Re, dpair, dpdry, dph, cp, rho, mu, k, psat, xin;
} Run;

static void water_props(const Ctx *x, double T, double *cp, double *rho, double *mu, double *k)
{
    if (x->fluid == 10) { *cp = x->ucp; *rho = x->urho; *mu = x->umu; *k = x->uk; return; }
    const Brine *b = &BRINES[x->fluid];
    double c = x->conc;
    *cp = 4186 - b->dcp * c;
    *rho = 1000 - 0.0065 * (T - 4) * (T - 4) + b->drho * c;
    *mu = 2.414e-5 * pow(10, 247.8 / (T + 133.15)) * exp(b->visc * c);
    *k = (0.569 + 0.0019 * T - 7.5e-6 * T * T) * (1 - b->dk * c);
}

/* exchange between the air and the fluid (Cf <= 0: fluid at constant temperature). A surface
 * below the dew point is treated wet by Braun-Mitchell-Klein; the larger duty is kept. */
static Res exchange(const Ctx *x, double ho, double eta, double hi, double Tf, double Cf, double sfac)
{
    const Coil *c = &x->c;
    Res r; memset(&r, 0, sizeof r);
    double cpa = 1006 + 1860 * x->xa, Ca = x->ma * cpa;
    double Rin = ((1 / hi + c->foul) / c->Ai + c->Rw) * sfac, Rout = sfac / (eta * ho * c->Ao);
    double Cmin = Cf > 0 ? fmin(Ca, Cf) : Ca, Cr = Cf > 0 ? Cmin / fmax(Ca, Cf) : 0;
    r.Q = eps_coil(1 / (Rin + Rout) / Cmin, Cr, c->Nr) * Cmin * (Tf - x->Ta);
    r.Ta = x->Ta + r.Q / Ca; r.xa = x->xa; r.Tf = Cf > 0 ? Tf - r.Q / Cf : Tf; r.shf = 1;
    if (Tf < tdew(x->xa, x->p)) {
        double hin = h_of(x->Ta, x->xa), Tfo = r.Tf, Q = 0;
        for (int it = 0; it < 4; it++) {
            double cs = fabs(Tfo - Tf) > 0.05 ? (hsat(Tfo, x->p) - hsat(Tf, x->p)) / (Tfo - Tf)
                                              : hsat(Tf + 0.5, x->p) - hsat(Tf - 0.5, x->p);
            double UAs = 1 / (cs * Rin + cpa * Rout), Cfs = Cf > 0 ? Cf / cs : 1e30;
            double cmin = fmin(x->ma, Cfs), cr = cmin / fmax(x->ma, Cfs);
            Q = eps_coil(UAs / cmin, cr, c->Nr) * cmin * (hin - hsat(Tf, x->p));
            Tfo = Cf > 0 ? Tf + Q / Cf : Tf;
        }
        double hout = hin - Q / x->ma, ntuo = 1 / (Rout * Ca);
        double Ts = t_hsat(hin - (hin - hout) / (1 - exp(-ntuo)), x->p);
        double To = Ts + (x->Ta - Ts) * exp(-ntuo);
        double xo = (hout - 1006 * To) / (2501e3 + 1860 * To);   /* outlet state on the enthalpy hout */
        if (xo > x->xa) { xo = x->xa; To = (hout - xo * 2501e3) / (1006 + 1860 * xo); }
        if (xo > xsat(To, x->p)) { To = t_hsat(hout, x->p); xo = xsat(To, x->p); }
        xo = x->xa - x->fdeh * (x->xa - xo);
        double Qw = x->ma * (hin - h_of(To, xo));
        if (Qw > -r.Q) {
            r.Q = -Qw; r.Ta = To; r.xa = xo; r.Tf = Cf > 0 ? Tf + Qw / Cf : Tf;
            r.shf = Ca * (x->Ta - To) / Qw; r.wet = 1;
        }
    }
    r.mw = x->ma * (x->xa - r.xa);
    return r;
}

static const double HDR_INCH[] = {0, .25, .375, .5, .75, 1, 1.25, 1.5, 2, 2.5, 3, 4};
/* inlet and outlet header: code 1..11 = nominal size, else the smallest size keeping 1.5 m/s */
static double header_dp(int code, int conf, double Vf, double rho)
{
    int i = code;
    if (i < 1 || i > 11)
        for (i = 1; i < 11; i++) if (Vf / (M_PI * pow(HDR_INCH[i] * 0.0254, 2) / 4) <= 1.5) break;
    double v = Vf / (M_PI * pow(HDR_INCH[i] * 0.0254, 2) / 4), K = conf == 1 ? 1.2 : conf == 2 ? 1.35 : 1.5;
    return K * rho * v * v;   /* two headers, K/2 each side */
}

static double circuit_dp(const Coil *c, int Nc, double G, double rho, double mu, double *Re)
{
    double per = (double)c->ntubes / Nc;
    *Re = G * c->Di / mu;
    return (tube_f(*Re) * c->gF * per * c->L / c->Di + 1.5 * fmax(per - 1, 0)) * G * G / (2 * rho);
}

static void air_results(const Ctx *x, Run *o)
{
    double ho, eta, dp;
    airside(&x->c, x->ma * (1 + x->xa), x->Ta, x->p, &ho, &eta, &dp);
    o->dpdry = dp;
    o->dpair = o->r.wet ? dp * 1.4 : dp;
}

/* water or brine coil: volume flow Vf (m3/s) entering at Tf */
static void run_water(Ctx *x, int rows, double Vf, double Tf, Run *o)
{
    memset(o, 0, sizeof *o);
    coil_rows(&x->c, rows);
    o->Tin = Tf;
    double ho, eta, dp, A1 = M_PI * x->c.Di * x->c.Di / 4, Tm = Tf;
    airside(&x->c, x->ma * (1 + x->xa), x->Ta, x->p, &ho, &eta, &dp);
    for (int pass = 0; pass < 2; pass++) {
        water_props(x, Tm, &o->cp, &o->rho, &o->mu, &o->k);
        o->Vf = Vf; o->mf = Vf * o->rho;
        int Nc = x->Ncg;
        if (Nc <= 0) {   /* circuits: 1 m/s in the tubes, each circuit at least LC l/h (scaled with the bore) */
            Nc = (int)ceil(Vf / (A1 * 1.0));
            if (x->lc > 0) Nc = clampi(Nc, 1, (int)floor(Vf * 3.6e6 / (x->lc * x->c.Di / 0.0113)));
            Nc = clampi(Nc, 1, x->c.Nt);
            while (Nc < x->c.Nt && x->dpmax > 0 && circuit_dp(&x->c, Nc, o->mf / (Nc * A1), o->rho, o->mu, &o->Re) > x->dpmax) Nc++;
        }
        o->Nc = Nc;
        o->dp = circuit_dp(&x->c, Nc, o->mf / (Nc * A1), o->rho, o->mu, &o->Re);
        o->v = Vf / (Nc * A1);
        double hi = tube_h(o->Re, o->mu * o->cp / o->k, o->k, x->c.Di) * x->c.gH;
        o->r = exchange(x, ho, eta, hi, Tf, o->mf * o->cp, 1 + x->sf);
        o->rmax = exchange(x, ho, eta, hi, Tf, o->mf * o->cp, 1);
        Tm = fmin(fmax((Tf + o->r.Tf) / 2, -40), 150);
    }
    o->dph = header_dp(x->hcode, x->hconf, Vf, o->rho);
    air_results(x, o);
}

/* refrigerant at constant saturation temperature: Lee-Kesler pressure, Pitzer latent heat,
 * Shah's two-phase coefficient, homogeneous two-phase pressure drop */
static double refr_psat(const Refr *R, double T)
{
    double Tr = (T + 273.15) / R->Tc, l = log(Tr), t6 = pow(Tr, 6);
    double f0 = 5.92714 - 6.09648 / Tr - 1.28862 * l + 0.169347 * t6;
    double f1 = 15.2518 - 15.6875 / Tr - 13.4721 * l + 0.43577 * t6;
    return R->Pc * 1e5 * exp(f0 + R->w * f1);
}
static void run_refr(Ctx *x, int rows, Run *o)
{
    memset(o, 0, sizeof *o);
    coil_rows(&x->c, rows);
    const Refr *R = x->rf;
    double T = x->Tsat, TK = T + 273.15, Tr = TK / R->Tc, ps = refr_psat(R, T), pr = ps / (R->Pc * 1e5);
    double hfg = 8.314 * R->Tc * (7.08 * pow(1 - Tr, 0.354) + 10.95 * R->w * pow(1 - Tr, 0.456)) / (R->M * 1e-3);
    double B = (0.083 - 0.422 / pow(Tr, 1.6)) + R->w * (0.139 - 0.172 / pow(Tr, 4.2));
    double rhov = ps * R->M * 1e-3 / ((1 + B * pr / Tr) * 8.314 * TK);
    double xin = 1, dh;
    if (x->mode == 4) {
        xin = x->Tliq > T ? fmin(0.9, R->cpl * 1e3 * (x->Tliq - T) / hfg) : 0;
        dh = (1 - xin) * hfg + R->cpv * 1e3 * x->sh;
    } else dh = R->cpv * 1e3 * x->sh + hfg + R->cpl * 1e3 * x->sc;
    double xm = x->mode == 4 ? (xin + 1) / 2 : 0.5, rhom = 1 / (xm / rhov + (1 - xm) / R->rhol);
    double mul = R->mul * 1e-3, Pr = mul * R->cpl * 1e3 / R->kl, A1 = M_PI * x->c.Di * x->c.Di / 4;
    double ho, eta, dp, hi = 2000, G = 0;
    airside(&x->c, x->ma * (1 + x->xa), x->Ta, x->p, &ho, &eta, &dp);
    for (int it = 0; it < 5; it++) {
        o->r = exchange(x, ho, eta, hi, T, 0, 1 + x->sf);
        o->mf = fabs(o->r.Q) / dh;
        int Nc = x->Ncg;
        if (Nc <= 0) {   /* circuits for a mass flux of 150 (evaporating) / 250 kg/m2s (condensing) */
            Nc = clampi((int)ceil(o->mf / (A1 * (x->mode == 4 ? 150 : 250))), 1, x->c.Nt);
            while (Nc < x->c.Nt && x->dpmax > 0 && circuit_dp(&x->c, Nc, o->mf / (Nc * A1), rhom, mul, &o->Re) > x->dpmax) Nc++;
        }
        o->Nc = Nc;
        G = o->mf / (Nc * A1);
        o->dp = circuit_dp(&x->c, Nc, G, rhom, mul, &o->Re);
        double hlo = o->Re < 2300 ? 3.66 * R->kl / x->c.Di : 0.023 * pow(o->Re, 0.8) * pow(Pr, 0.4) * R->kl / x->c.Di;
        hi = fmax(hlo * (0.57 + 2.2 / pow(pr, 0.38)), 300) * x->c.gH;
    }
    o->rmax = exchange(x, ho, eta, hi, T, 0, 1);
    o->Vf = o->mf; o->v = G / rhom; o->psat = ps; o->xin = xin;
    o->cp = R->cpl * 1e3; o->rho = R->rhol; o->mu = mul; o->k = R->kl;
    o->dph = header_dp(x->hcode, x->hconf, o->mf / rhov, rhov);
    air_results(x, o);
}

/* ---------------------------------------------------------------- solving ------------------- */
static double achieved(const Ctx *x, const Run *o, double cap, double Tout)
{
    if (cap > 0) return fabs(o->r.Q) - cap;
    return x->heat ? o->r.Ta - Tout : Tout - o->r.Ta;
}
static double flow_max(const Ctx *x) { return x->c.Nt * M_PI * x->c.Di * x->c.Di / 4 * 4.0; }  /* 4 m/s in every tube */

/* flow giving the fluid temperature change dT (grows smaller as the flow grows) */
static int solve_flow_dT(Ctx *x, int rows, double Tf, double dT, Run *o)
{
    double lo = log(1e-8), hi = log(flow_max(x));
    run_water(x, rows, exp(lo), Tf, o);
    if (fabs(Tf - o->r.Tf) < fabs(dT)) return 1039;
    for (int i = 0; i < 50; i++) {
        double m = (lo + hi) / 2;
        run_water(x, rows, exp(m), Tf, o);
        if (fabs(Tf - o->r.Tf) > fabs(dT)) lo = m; else hi = m;
    }
    run_water(x, rows, exp((lo + hi) / 2), Tf, o);
    return 0;
}
/* flow meeting a capacity or air outlet target (grows with the flow) */
static int solve_flow_target(Ctx *x, int rows, double Tf, double cap, double Tout, Run *o)
{
    double lo = log(1e-8), hi = log(flow_max(x));
    run_water(x, rows, exp(hi), Tf, o);
    if (achieved(x, o, cap, Tout) < 0) return 1002;
    for (int i = 0; i < 50; i++) {
        double m = (lo + hi) / 2;
        run_water(x, rows, exp(m), Tf, o);
        if (achieved(x, o, cap, Tout) < 0) lo = m; else hi = m;
    }
    run_water(x, rows, exp(hi), Tf, o);
    return 0;
}

static void make_code(char *buf, size_t n, const Coil *c, int rows, int Nc, int hconf, int turbo, int ripple)
{
    snprintf(buf, n, "%-6.6s%2.2s%02d%c%02d-%02dR%03d%04dP%02d-%03d%c%c", c->g->name, c->t->mat,
             (int)lround(c->t->wall * 100), c->f->mat, (int)lround(c->f->th * 100), rows % 100, c->Nt % 1000,
             (int)lround(c->L * 1000), (int)fmin(99, lround(c->s * 1e4)), Nc % 1000,
             "LTM"[hconf == 0 ? 0 : hconf == 2 ? 2 : 1], turbo ? (ripple ? 'X' : 'T') : (ripple ? 'R' : 'N'));
}
static char *dup_str(const char *s) { char *d = malloc(strlen(s) + 1); if (d) strcpy(d, s); return d; }
/* a ByRef <MarshalAs(LPStr)> String arrives as char**; the old buffer is the marshaller's (malloc) */
static void set_str(char **p, const char *s) { if (!p) return; free(*p); *p = dup_str(s); }

static int check_water_fluid(Ctx *x, int fluid, double spec, double ucp, double urho, double umu, double uk)
{
    if (fluid < 1 || fluid > 11) return 1021;
    x->fluid = fluid;
    if (fluid == 10) {
        if (ucp <= 0 || urho <= 0 || umu <= 0 || uk <= 0) return 1029;
        x->ucp = ucp; x->urho = urho; x->umu = umu; x->uk = uk;
    } else if (fluid >= 7 && fluid <= 9) {
        if (spec < 0 || spec > 4) return 1029;
        x->conc = 0.2 + 0.1 * spec;   /* the list index of the brand's grades */
    } else if (fluid != 1) {
        if (spec < 0 || spec > 100) return 1029;
        x->conc = spec / 100 * (fluid == 4 ? 0.5 : 1);
    }
    return 0;
}
static void fluid_name(const Ctx *x, char *buf, size_t n, char **user)
{
    if (x->refr) snprintf(buf, n, "%s", x->rf->name);
    else if (x->fluid == 10) snprintf(buf, n, "%s", user && *user && **user ? *user : BRINES[10].name);
    else if (x->fluid == 1) snprintf(buf, n, "Water");
    else snprintf(buf, n, "%s %.0f%%", BRINES[x->fluid].name, x->conc * 100);
}

/* air state common to DLLv8 and Recovery_v2 */
static void set_air(Ctx *x, double T, double rh, double Vair, double airProperties)
{
    x->Ta = T; x->rh = rh; x->Vair = Vair;
    x->xa = x_of(T, rh, x->p);
    double rho = x->p / (287.06 * (T + 273.15)) * (1 + x->xa) / (1 + 1.6078 * x->xa);
    if (airProperties >= 0.5) rho = airProperties >= 1.5 ? 1.2 : 1.204;   /* standard air */
    x->ma = rho * Vair / (1 + x->xa);
}

/* ---------------------------------------------------------------- exports ------------------- */
EXPORT double PressureAMSL(double amsl) { double z; altitude(amsl, &z); return p_alt(z); }
EXPORT int MaxRank(void) { return MAXRANK; }
EXPORT int SimpleRank(int r) { return r >= 1 && r <= MAXRANK && (r <= 8 || r % 2 == 0); }
EXPORT double GetTubeStep(int geometry) { const Geo *g = find_geo(geometry); return g ? g->tstep : 0; }
EXPORT int GetGeometryCodeFromString(char **s)
{
    if (!s || !*s) return 0;
    char b[32]; int n = 0;
    for (const char *p = *s; *p && n < 31; p++) if (*p != ' ') b[n++] = *p;
    b[n] = 0;
    for (int i = 0; i < N(GEOS); i++) if (!strcasecmp(b, GEOS[i].name)) return GEOS[i].code;
    return 0;
}
/* most circuits: one per tube of the face row */
EXPORT double GetMaxCCC(double rr, double tr) { return rr >= 1 ? floor(tr + 1e-9) : 0; }
/* allowed spread of the circuit lengths (fraction of the mean), per level */
EXPORT double GetX(int circuits) { return 0.1 * (circuits < 1 ? 1 : circuits); }
/* True when ccc circuits do NOT suit rr rows of tr tubes; uuu = spread of the circuit lengths / x */
EXPORT int CheckCCC(int coilType, double rr, double ccc, double x, double tr, int waterType, double *uuu)
{
    (void)coilType;
    double T = floor(rr) * floor(tr + 1e-9);
    if (uuu) *uuu = 0;
    if (ccc < 1 || ccc > GetMaxCCC(rr, tr) || T < 1) return 1;
    double per = T / ccc, spread = (ceil(per) - floor(per)) / per;
    if (uuu) *uuu = x > 0 ? spread / x : spread;
    if (waterType) return spread > x;
    return spread > x / 2 || floor(per) < floor(rr);
}
/* overall dimensions (mm) of a coil: side plates and return bends, header side, flanges; the third
 * value is the overall depth (rows and flanges) */
EXPORT long long RecoveryExternalDimensions(int geometry, double length, double totalTubes, double nRows,
                                            double nCircuits, double *extL, double *extH, double *extS)
{
    const Geo *g = find_geo(geometry);
    if (!g) return 5;
    double hdr = 20 + 5 * sqrt(fmax(nCircuits, 1));   /* header outer diameter grows with the circuits */
    if (extL) *extL = length + 2 * 25 + 2 * hdr + 20;
    if (extH) *extH = floor(totalTubes + 1e-9) * g->tstep + 2 * 20;
    if (extS) *extS = nRows * g->rstep + 2 * 10;
    return 0;
}

EXPORT int DLLv8(int mode, int geometry, int tubesType, int finSpacing, double freeFinSpacing, int finType,
    int rippleEdgeFins, int turboFins, int fluid, double fluidSpecification, int headerValue1, int headerValue2,
    int circuitsType, int notUsedTubes, double maxAllowFluidPressureDrop, double amsl, double foulingFactor,
    double safetyFactor, double airFlowRate, double airVelocity, double airInletTemperature, double airInletHumidity,
    double airOutletTemperature, double fluidInletTemperature, double fluidOutletTemperature, double fluidSuperheating,
    double fluidSubcooling, double tEvapOrCond, double fluidFlowRate, double tCondensation, double capacity,
    double length, double height, double nRows, double nCircuits, int headerConfiguration, double percentualDehumidification,
    double *_airFlowRate, double *_airVelocity, double *_airInletTemperature, double *_airInletHumidity,
    double *_airOutletTemperature, double *_airOutletHumidity, double *_airPressureDrop, double *_SHF,
    double *_condensedWater, double *_fluidInletTemperature, double *_fluidOutletTemperature,
    double *_fluidSuperheating, double *_fluidSubcooling, double *_tEvapOrCond, double *_fluidFlowRate,
    double *_fluidVelocity, double *_fluidPressureDrop, double *_nominalCapacity, double *_maxCapacity,
    double *_length, double *_height, double *_nRows, double *_nCircuits, double *_primarySurface,
    double *_secondarySurface, double *_volume, double *_weight, double *_airPressure, double *_headerPressureDrop,
    double *_airMassFlowRate, double *_fluidMassFlowRate, double *_inletWaterOnAir, double *_outletWaterOnAir,
    double *_inletVaporFraction, char **_code, char **_fluidName, double *_evapOrCondPressure, char **password,
    double airProperties, char **userDefinedFluidName, double udCp, double udRho, double udMu, double udK,
    int inverse, int timeOutMilliSeconds, double *_reynoldsNumber, int *_warnings, double *_fluidSpecificHeat,
    double *_fluidSpecificWeight, double *_fluidViscosity, double *_fluidConductivity, int checkInput,
    int calculateDryData, double *_dryAirPressureDrop, double minCapacity, double maxCapacity)
{
    (void)password; (void)timeOutMilliSeconds; (void)checkInput; (void)headerValue1;
    Ctx x; Run o; double z;
    int e, rows = 0;
    memset(&x, 0, sizeof x); memset(&o, 0, sizeof o);
    if (mode < 1 || mode > 4) return 1004;
    x.mode = mode; x.refr = mode >= 3; x.heat = mode == 1 || mode == 3;
    if ((e = setup_coil(&x.c, geometry, tubesType, finSpacing, freeFinSpacing, finType, turboFins, rippleEdgeFins,
                        length, height, notUsedTubes, foulingFactor))) return e;
    if (!altitude(amsl, &z)) return 1022;
    x.p = p_alt(z);
    if (safetyFactor < 0 || safetyFactor > 1) return 1033;
    if (airProperties < 0 || airProperties > 2 || airProperties != floor(airProperties)) return 1034;
    if (circuitsType < 1 || circuitsType > 3) return 1023;
    if (nRows < 0 || nRows > MAXRANK || nRows != floor(nRows)) return 1026;
    if (nCircuits < 0 || nCircuits != floor(nCircuits) || nCircuits > x.c.Nt || (circuitsType == 3 && nCircuits == 0)) return 1027;
    if (headerConfiguration < -1 || headerConfiguration > 2) return 1028;
    if (percentualDehumidification < 0 || percentualDehumidification > 1) return 1025;
    if ((inverse < 0 || inverse > 3) && inverse != 999) return 1035;
    if (airInletTemperature < -50 || airInletTemperature > 100) return 1011;
    if (airInletHumidity < 0 || airInletHumidity > 1) return 1013;
    if (airFlowRate < 0 || airVelocity < 0) return 1010;
    if (airFlowRate == 0 && airVelocity == 0) return 1005;
    if (capacity < 0) return 1016;
    if (fluidFlowRate < 0) return 1015;
    x.sf = safetyFactor; x.fdeh = percentualDehumidification; x.dpmax = maxAllowFluidPressureDrop;
    x.Ncg = (int)nCircuits; x.hcode = headerValue2; x.hconf = headerConfiguration;
    set_air(&x, airInletTemperature, airInletHumidity, airFlowRate > 0 ? airFlowRate : airVelocity * x.c.Aface, airProperties);

    double Ta = airInletTemperature, Tout = airOutletTemperature, Tf = fluidInletTemperature, Tfo = fluidOutletTemperature;
    int toutGiven = Tout != 0;
    if (toutGiven && (x.heat ? Tout <= Ta : Tout >= Ta)) return 1012;
    if (x.refr) {
        if (!(x.rf = find_refr(fluid))) return 1021;
        x.Tsat = tEvapOrCond; x.sh = fluidSuperheating; x.sc = fluidSubcooling;
        x.Tliq = tCondensation - fluidSubcooling;
        if (x.Tsat >= x.rf->Tc - 273.15 - 2 || x.Tsat < -60 || x.sh < 0 || x.sc < 0) return 1039;
        if (x.heat ? x.Tsat <= Ta : x.Tsat >= Ta) return 1039;
        if (toutGiven && (x.heat ? Tout >= x.Tsat : Tout <= x.Tsat)) return 1040;
    } else {
        if ((e = check_water_fluid(&x, fluid, fluidSpecification, udCp, udRho, udMu, udK))) return e;
        if ((x.heat ? Tf <= Ta : Tf >= Ta) || (fluid == 1 && Tf <= 0) || Tf > 200) return 1039;
        if (Tfo != 0 && (x.heat ? (Tfo >= Tf || Tfo <= Ta) : (Tfo <= Tf || Tfo >= Ta))) return 1039;
        if (toutGiven && (x.heat ? Tout >= Tf : Tout <= Tf)) return 1040;
    }

    if (nRows == 0) {                      /* project: add rows until the target is met */
        int found = 0;
        if (capacity <= 0 && !toutGiven) return 1006;
        if (!x.refr && fluidFlowRate <= 0 && Tfo == 0) return 1014;
        for (int r = 1; r <= MAXRANK && !found; r++) {
            if (!SimpleRank(r)) continue;
            if (x.refr) run_refr(&x, r, &o);
            else if (fluidFlowRate > 0) run_water(&x, r, fluidFlowRate, Tf, &o);
            else if ((e = solve_flow_dT(&x, r, Tf, Tf - Tfo, &o))) return e;
            rows = r;
            found = achieved(&x, &o, capacity, Tout) >= -1e-6;
        }
        if (!found) return 1002;
    } else {                               /* verification of the given coil */
        rows = (int)nRows;
        if (x.refr) run_refr(&x, rows, &o);
        else if (inverse == 2 && toutGiven && Tfo != 0) {
            /* rows, air outlet and fluid temperature change given: find the fluid inlet temperature */
            double dT = Tf - Tfo, lo = x.heat ? Ta + dT + 0.01 : (fluid == 1 ? 0.5 : -40), hi = x.heat ? 150 : Ta + dT - 0.01;
            if (lo >= hi) return 1039;
            for (int i = 0; i < 40; i++) {
                double m = (lo + hi) / 2;
                int enough = !solve_flow_dT(&x, rows, m, dT, &o) && achieved(&x, &o, 0, Tout) >= 0;
                if (enough == x.heat) hi = m; else lo = m;
            }
            Tf = x.heat ? hi : lo;
            if (solve_flow_dT(&x, rows, Tf, dT, &o) || achieved(&x, &o, 0, Tout) < -0.05) return 1002;
        }
        else if (fluidFlowRate > 0) run_water(&x, rows, fluidFlowRate, Tf, &o);
        else if (inverse != 3 && Tfo != 0) { if ((e = solve_flow_dT(&x, rows, Tf, Tf - Tfo, &o))) return e; }
        else if (capacity > 0 || toutGiven) { if ((e = solve_flow_target(&x, rows, Tf, capacity, Tout, &o))) return e; }
        else return 1014;
    }
    double Q = fabs(o.r.Q), Qmax = fmax(fabs(o.rmax.Q), Q);
    if (minCapacity > 0 && Q < minCapacity) return 1041;
    if (maxCapacity > 0 && Q > maxCapacity) return 1042;

    *_airFlowRate = x.Vair; *_airVelocity = x.Vair / x.c.Aface;
    *_airInletTemperature = Ta; *_airInletHumidity = airInletHumidity;
    *_airOutletTemperature = o.r.Ta; *_airOutletHumidity = rh_of(o.r.Ta, o.r.xa, x.p);
    *_airPressureDrop = o.dpair; *_SHF = o.r.shf; *_condensedWater = o.r.mw;
    if (x.refr) {
        *_fluidInletTemperature = mode == 4 ? x.Tsat : x.Tsat + x.sh;
        *_fluidOutletTemperature = mode == 4 ? x.Tsat + x.sh : x.Tsat - x.sc;
        *_fluidMassFlowRate = o.mf * 3600;                    /* kg/h, shown beside g/s */
        *_evapOrCondPressure = o.psat / 1000;                 /* kPa */
        *_inletVaporFraction = o.xin;
    } else {
        *_fluidInletTemperature = o.Tin; *_fluidOutletTemperature = o.r.Tf;
        *_fluidMassFlowRate = o.mf; *_evapOrCondPressure = 0; *_inletVaporFraction = 0;
    }
    *_fluidSuperheating = x.sh; *_fluidSubcooling = x.sc; *_tEvapOrCond = x.refr ? x.Tsat : 0;
    *_fluidFlowRate = o.Vf; *_fluidVelocity = o.v; *_fluidPressureDrop = o.dp;
    *_nominalCapacity = Q; *_maxCapacity = Qmax;
    *_length = x.c.L; *_height = x.c.Nt * x.c.St; *_nRows = rows; *_nCircuits = o.Nc;
    *_primarySurface = x.c.Ai; *_secondarySurface = x.c.Ao; *_volume = x.c.vol; *_weight = x.c.wt;
    *_airPressure = x.p; *_headerPressureDrop = o.dph; *_airMassFlowRate = x.ma * (1 + x.xa);
    *_inletWaterOnAir = x.xa; *_outletWaterOnAir = o.r.xa;
    *_reynoldsNumber = o.Re;
    *_warnings = (x.dpmax > 0 && o.dp > x.dpmax) ? 2 : 0;    /* bit 2: fluid pressure drop too high */
    *_fluidSpecificHeat = o.cp; *_fluidSpecificWeight = o.rho; *_fluidViscosity = o.mu; *_fluidConductivity = o.k;
    if (calculateDryData) *_dryAirPressureDrop = o.dpdry;
    char buf[64];
    make_code(buf, sizeof buf, &x.c, rows, o.Nc, headerConfiguration, turboFins, rippleEdgeFins);
    set_str(_code, buf);
    fluid_name(&x, buf, sizeof buf, userDefinedFluidName);
    set_str(_fluidName, buf);
    return 0;
}

/* Run-around heat recovery: the fluid leaves the exhaust coils (in parallel), enters the supply
 * coils (in parallel) and returns. Supply coils are those with type = winter (the caller gives
 * them calc type 1 in winter). The loop temperature is found by bisection. */
typedef struct { Ctx *x; Run *o; int n, winter; int *type; double *flow; } Loop;
static double loop_residual(Loop *L, double T1)
{
    double T[2] = {T1, 0};
    for (int side = 0; side < 2; side++) {           /* 0: exhaust coils, 1: supply coils */
        double m = 0, mt = 0;
        for (int i = 0; i < L->n; i++) {
            if ((L->type[i] == L->winter) != side) continue;
            run_water(&L->x[i], L->x[i].c.Nr, L->flow[i], T[side], &L->o[i]);
            m += L->o[i].mf; mt += L->o[i].mf * L->o[i].r.Tf;
        }
        if (side == 0) T[1] = mt / m; else T[0] = mt / m;
    }
    return T[0] - T1;
}

EXPORT int Recovery_v2(int winter, int nCoils, int mode, int fluid, double fluidPercentual, double AMSL,
    int *type, int *geometry, int *finSpacing, int *nCircuits, double *fouling, double *safety, double *airFlow,
    double *airT, double *airRH, double totalFlow, int overallLength, double *length, double *height, int *nRows,
    double allowedDp, double airProperties, char **udName, double udCp, double udRho, double udMu, double udK,
    int zt, int rt, double *rsAirFlowRate, double *rsAirVelocity, double *rsAirInT, double *rsAirInRH,
    double *rsAirOutT, double *rsAirOutRH, double *rsAirDp, double *rsSHF, double *rsH2O, double *rsFluidInT,
    double *rsFluidOutT, double *rsFluidFlow, double *rsFluidVel, double *rsFluidDp, double *rsNomCap,
    double *rsMaxCap, double *rsLength, double *rsHeight, double *rsNRows, double *rsNCirc, double *rsPrim,
    double *rsSec, double *rsVol, double *rsWeight, double *airPressure, double *headerDp, double *airMass,
    double *fluidMass, double *airInW, double *airOutW, double *vapPerc, double *reynolds, char **password,
    int onlyCheckPassword, void **code, void **fluidName, int *coilWithError, int *warnings, double lc)
{
    (void)password;
    if (onlyCheckPassword) return 1000;               /* the stand-in accepts no recovery password */
    if (coilWithError) *coilWithError = -1;
    if (warnings) *warnings = 0;
    if (nCoils < 2 || nCoils > 64) return 1;
    if (mode < 0 || mode > 3 || (winter != 0 && winter != 1)) return 2;
    if (zt <= 0 || rt <= 0) return 20;
    if (allowedDp < 0) return 22;
    if ((mode == 1 || mode == 3) && totalFlow <= 0) return 15;
    double z, Tlo = 1e9, Thi = -1e9, Cs = 0, Ce = 0;
    altitude(AMSL, &z);
    Ctx base; memset(&base, 0, sizeof base);
    int e = check_water_fluid(&base, fluid, fluidPercentual, udCp, udRho, udMu, udK);
    if (e) return e == 1021 ? 8 : 9;
    base.p = p_alt(z); base.fdeh = 1; base.dpmax = allowedDp; base.hconf = 1; base.lc = lc;
    Ctx *x = calloc(nCoils, sizeof *x); Run *o = calloc(nCoils, sizeof *o); double *flow = calloc(nCoils, sizeof *flow);
    int nS = 0, nE = 0;
    e = 0;
    for (int i = 0; i < nCoils && !e; i++) {
        const Geo *g = find_geo(geometry[i]);
        double L = length[i] - (overallLength ? 2 * 25 + 2 * (20 + 5) + 20 : 0);
        if (type[i] != 0 && type[i] != 1) e = 2;
        else if (!g) e = 5;
        else if (finSpacing[i] < 1 || finSpacing[i] > 15) e = 6;
        else if (fouling[i] < 0 || fouling[i] > 0.01) e = 10;
        else if (safety[i] < 0 || safety[i] > 1) e = 11;
        else if (airFlow[i] <= 0) e = 12;
        else if (airRH[i] < 0 || airRH[i] > 1) e = 14;
        else if (L <= 0 || L > 9999) e = 17;
        else if (height[i] < g->tstep || height[i] > 6000) e = 18;
        else if (nRows[i] < 1 || nRows[i] > MAXRANK) e = 19;
        else if (airT[i] < -50 || airT[i] > 100) e = 21;
        if (e) { if (coilWithError) *coilWithError = i; break; }
        x[i] = base;
        double pitch = PITCH[finSpacing[i]];   /* copper tube of the geometry, fin thickness by pitch */
        int tube = geometry[i] == 1 ? 1 : geometry[i] == 2 ? 2 : geometry[i] == 3 ? 3 : 11;
        int fin = pitch <= 3.0 ? 1 : pitch <= 4.0 ? 3 : pitch <= 5.0 ? 4 : 5;
        setup_coil(&x[i].c, geometry[i], tube, finSpacing[i], 0, fin, 0, 0, L, height[i], 0, fouling[i]);
        if (mode >= 2 && (nCircuits[i] < 1 || nCircuits[i] > x[i].c.Nt)) { e = 7; if (coilWithError) *coilWithError = i; break; }
        x[i].Ncg = mode >= 2 ? nCircuits[i] : 0;
        x[i].sf = safety[i];
        x[i].c.Nr = nRows[i];
        set_air(&x[i], airT[i], airRH[i], airFlow[i], airProperties);
        double Ca = x[i].ma * (1006 + 1860 * x[i].xa);
        if (type[i] == winter) { nS++; Cs += Ca; } else { nE++; Ce += Ca; }
        Tlo = fmin(Tlo, airT[i]); Thi = fmax(Thi, airT[i]);
    }
    if (!e && !nS) e = 3;
    if (!e && !nE) e = 4;
    if (!e) {
        double cp, rho, mu, k, F = totalFlow;
        water_props(&base, (Tlo + Thi) / 2, &cp, &rho, &mu, &k);
        if (mode == 0 || mode == 2) F = fmin(Cs, Ce) / (rho * cp);   /* balanced loop */
        for (int i = 0; i < nCoils; i++) flow[i] = F / (type[i] == winter ? nS : nE);
        Loop lp = {x, o, nCoils, winter, type, flow};
        double lo = Tlo, hi = Thi;
        for (int i = 0; i < 60; i++) {
            double m = (lo + hi) / 2;
            if (loop_residual(&lp, m) > 0) lo = m; else hi = m;
        }
        if (!isfinite(loop_residual(&lp, (lo + hi) / 2))) e = 99;
    }
    if (!e) {
        char **cs = malloc(nCoils * sizeof *cs), **fs = malloc(nCoils * sizeof *fs), buf[64];
        for (int i = 0; i < nCoils; i++) {
            Ctx *c = &x[i]; Run *r = &o[i];
            rsAirFlowRate[i] = c->Vair; rsAirVelocity[i] = c->Vair / c->c.Aface;
            rsAirInT[i] = c->Ta; rsAirInRH[i] = c->rh; rsAirOutT[i] = r->r.Ta;
            rsAirOutRH[i] = rh_of(r->r.Ta, r->r.xa, c->p); rsAirDp[i] = r->dpair; rsSHF[i] = r->r.shf;
            rsH2O[i] = r->r.mw; rsFluidInT[i] = r->Tin; rsFluidOutT[i] = r->r.Tf;
            rsFluidFlow[i] = r->Vf; rsFluidVel[i] = r->v; rsFluidDp[i] = r->dp;
            rsNomCap[i] = fabs(r->r.Q); rsMaxCap[i] = fmax(fabs(r->rmax.Q), rsNomCap[i]);
            rsLength[i] = c->c.L; rsHeight[i] = c->c.Nt * c->c.St; rsNRows[i] = c->c.Nr; rsNCirc[i] = r->Nc;
            rsPrim[i] = c->c.Ai; rsSec[i] = c->c.Ao; rsVol[i] = c->c.vol; rsWeight[i] = c->c.wt;
            airPressure[i] = c->p; headerDp[i] = r->dph; airMass[i] = c->ma * (1 + c->xa); fluidMass[i] = r->mf;
            airInW[i] = c->xa; airOutW[i] = r->r.xa; vapPerc[i] = 100 * c->xa / (1 + c->xa); reynolds[i] = r->Re;
            if (allowedDp > 0 && r->dp > allowedDp && warnings) *warnings |= 2;
            make_code(buf, sizeof buf, &c->c, c->c.Nr, r->Nc, 1, 0, 0);
            cs[i] = dup_str(buf);
            fluid_name(c, buf, sizeof buf, udName);
            fs[i] = dup_str(buf);
        }
        if (code) *code = cs; else { for (int i = 0; i < nCoils; i++) free(cs[i]); free(cs); }
        if (fluidName) *fluidName = fs; else { for (int i = 0; i < nCoils; i++) free(fs[i]); free(fs); }
    }
    free(x); free(o); free(flow);
    return e;
}
