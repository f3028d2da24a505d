-- SIPINTER main database (PostgreSQL 15): tables, functions and views that the program's SQL reads and writes.
-- The code escapes quotes MySQL-style (\'): db/setup.sh sets standard_conforming_strings = off on the database.
SET client_min_messages = warning;

-- users, rights, chat
CREATE TABLE web_user (
  user_id text PRIMARY KEY,
  user_name text,
  user_pwd text,
  user_nip text,
  user_unor text,
  user_lastlog timestamp,
  user_flag text,
  user_mail text,
  user_hp text,
  user_apl text,
  user_stat text
);
CREATE TABLE otoritas (
  operator text,
  kdotoritas text,
  otoritas text
);
CREATE TABLE menu (
  kd_menu text PRIMARY KEY,
  nm_menu text
);
CREATE TABLE menu_group (
  grp_grp text,
  grp_menuid text,
  grp_nm text
);
CREATE TABLE chat (
  chat_id serial PRIMARY KEY,
  chat_isi text,
  chat_creaby text,
  chat_creadt timestamp
);
CREATE TABLE setting (
  sot text,
  nipjab3 text
);
-- reference tables
CREATE TABLE golru (
  kd_gol text PRIMARY KEY,
  nm_gol text,
  nm_pkt text
);
CREATE TABLE eselon (
  ech_echcod text PRIMARY KEY,
  ech_echnam text,
  ech_jab text,
  ech_tunjab numeric
);
CREATE TABLE refunkerdetil (
  kdunker text PRIMARY KEY,
  nmunker text,
  nm2 text,
  nm3 text,
  kdinsduk text,
  nminsduk text,
  nip text,
  jab text
);
CREATE TABLE kablahir (
  lhr_kodkab text PRIMARY KEY,
  lhr_namkab text
);
CREATE TABLE lokasi (
  lok_nokel text PRIMARY KEY,
  lok_nmkel text,
  lok_nmkec text,
  lok_nmkab text,
  lok_noprop text,
  lok_nmprop text
);
CREATE TABLE agama (
  kd_agama text PRIMARY KEY,
  nm_agama text
);
CREATE TABLE kedhuk (
  ked_kedkod text PRIMARY KEY,
  ked_kednam text
);
CREATE TABLE tingkatdik (
  kd_tkdik text PRIMARY KEY,
  nm_tkdik text
);
CREATE TABLE penddk (
  kd_penddk text PRIMARY KEY,
  nm_penddk text,
  kd_tktdik text,
  kd_rumpun text
);
CREATE TABLE pnddk_rumpun (
  rpn_id text PRIMARY KEY,
  rpn_nm text
);
CREATE TABLE univ_kel (
  keluniv_id text PRIMARY KEY,
  keluniv_nam text
);
CREATE TABLE universitas (
  univ_id serial PRIMARY KEY,
  univ_name text,
  univ_lok text,
  univ_keluniv_id text,
  univ_kel text
);
CREATE TABLE instansi (
  ins_inskod text PRIMARY KEY,
  ins_namins text
);
CREATE TABLE tgsguru (
  guru_idtgs text PRIMARY KEY,
  guru_nmtgs text,
  guru_flag text
);
CREATE TABLE tgstam (
  tam_kdtam text PRIMARY KEY,
  tam_namtam text,
  tam_kdlok text,
  tam_par text
);
CREATE TABLE jabfun (
  jbf_kodjab text PRIMARY KEY,
  jbf_namjab text,
  jbf_usipen integer,
  jbf_tunjab numeric,
  jbf_flag text,
  jft_kelid text
);
CREATE TABLE jabfun_kel (
  jft_kelid text PRIMARY KEY,
  jft_nam text,
  jft_kelnam text
);
CREATE TABLE jabfun_jenjang (
  kd text PRIMARY KEY,
  nam text
);
CREATE TABLE jabfun_reljen (
  kdjab text,
  kdjenjang text
);
CREATE TABLE refjabstr (
  kdjabstr text PRIMARY KEY,
  nmjab text,
  kdesl text,
  unitor text,
  lv1 text,
  lv2 text,
  tunjangan numeric,
  par text,
  pj text
);
CREATE TABLE refjabfum (
  kdjabfum text PRIMARY KEY,
  nmjab text
);
CREATE TABLE refformasi (
  id serial PRIMARY KEY,
  unitor text,
  kdjab text,
  jnsjab text,
  nmjab text,
  kdesl text,
  class integer,
  formasi integer
);
CREATE TABLE refdiklatstr (
  lat_id text PRIMARY KEY,
  lat_nm text
);
CREATE TABLE refjnskp (
  jnskp_id text PRIMARY KEY,
  jnskp_nam text
);
CREATE TABLE jhukum (
  kd_hukum text PRIMARY KEY,
  nm_hukum text,
  tkt_hukum text
);
CREATE TABLE phargaan (
  kd_pharga text PRIMARY KEY,
  nm_pharga text
);
CREATE TABLE anak_stat (
  id_stat text PRIMARY KEY,
  nama_stat text
);
CREATE TABLE tabelgaji (
  gol text,
  mk integer,
  pns numeric,
  cpns numeric,
  tahun text
);
CREATE TABLE kepala_unor (
  kode text PRIMARY KEY,
  nama text,
  nip text,
  jabatan text,
  ese text,
  unor text
);
CREATE TABLE kepala_pd_plt (
  a text,
  b text,
  c text,
  d text,
  nminsduk text
);
CREATE TABLE bridgepresensi (
  kdinsduk text,
  opd text,
  unit text,
  nminsduk text
);
-- employees and their histories
CREATE TABLE dbpns (
  pns_pnsnip text PRIMARY KEY,
  pns_niplama text,
  pns_glrdpn text,
  pns_pnsnam text,
  pns_glrblk text,
  pns_file text,
  pns_pnssex text,
  pns_temlhr text,
  pns_tgllhrdt date,
  pns_pnsagm text,
  pns_statpn text,
  pns_kedhuk text,
  pns_skcpns text,
  pns_tglskcpns date,
  pns_tmtcpn date,
  pns_pejabatcpns text,
  pns_mkthcpns text,
  pns_mkblcpns text,
  pns_golawl text,
  pns_skpns text,
  pns_tglskpns date,
  pns_tmtpns date,
  pns_pejabatpns text,
  pns_mkthpns text,
  pns_mkblpns text,
  pns_prajab text,
  pns_tglprajab date,
  pns_tktdik text,
  pns_tkdikhir text,
  pns_penddk text,
  pns_thnlls text,
  pns_golru text,
  pns_tmtgol date,
  pns_thnker integer,
  pns_blnker integer,
  pns_kredit text,
  pns_unitor text,
  pns_namunor text,
  pns_insduk text,
  pns_loker text,
  pns_jnsjab text,
  pns_jabstr text,
  pns_jabfun text,
  pns_jabfum text,
  pns_namjab text,
  pns_kodesl text,
  pns_tmtstr date,
  pns_tmtfun date,
  pns_nospmt text,
  pns_latstr text,
  pns_tgllatstr date,
  pns_jamlatstr numeric,
  pns_tgsgrds text,
  pns_tmttgs date,
  pns_tgstam text,
  pns_tmttgstam date,
  pns_stswin text,
  pns_jmlank text,
  pns_goldar text,
  pns_alamat text,
  pns_kodalm text,
  pns_kodpos text,
  pns_telp text,
  pns_kpe text,
  pns_askes text,
  pns_karpeg text,
  pns_npwp text,
  pns_tglnpwp date,
  pns_taspen text,
  pns_ktp text,
  pns_nuptk text,
  pns_nrg text,
  pns_skpen text,
  pns_tglskpen date,
  pns_tmtpen date,
  pns_creaby text,
  pns_creadt date,
  pns_updtby text,
  pns_updtdt date
);
CREATE TABLE rwgolru (
  gol_idgol serial PRIMARY KEY,
  gol_pnsnip text,
  gol_kodgol text,
  gol_noskep text,
  gol_tmtgol date,
  gol_tgskep text,
  gol_jeniskp text,
  gol_mkth integer,
  gol_mkbl integer,
  gol_kredit text,
  gol_pejabat text,
  gol_nombkn text,
  gol_tglbkn date,
  gol_pokok numeric,
  gol_stat text,
  gol_usul_id integer,
  gol_creaby text,
  gol_creadt date,
  gol_updtby text,
  gol_updtdt date
);
CREATE TABLE rwjabatan (
  jab_id serial PRIMARY KEY,
  jab_pnsnip text,
  jab_nomjab integer,
  jab_jnsjab text,
  jab_jabstr text,
  jab_jabfun text,
  jab_jabfum text,
  jab_nmjab text,
  jab_instan text,
  jab_nminst text,
  jab_kdunor text,
  jab_nmunor text,
  jab_kodesl text,
  jab_tunjab numeric,
  jab_kredit text,
  jab_pejabat text,
  jab_noskep text,
  jab_tgskep text,
  jab_tgskep1 text,
  jab_tmtjab date,
  jab_tmtpel date,
  jab_spmt text,
  jab_nospp text,
  jab_tglspmt date,
  jab_tmtspmt date,
  jab_creaby text,
  jab_creanip text,
  jab_creadt date,
  jab_updtby text,
  jab_updtnip text,
  jab_updtdt date
);
CREATE SEQUENCE rwpendik_dikid_seq;
CREATE TABLE rwpendik (
  dik_id serial PRIMARY KEY,
  dik_pnsnip text,
  dik_tktdik text,
  dik_dikkod text,
  dik_dikid text DEFAULT nextval('rwpendik_dikid_seq')::text,
  dik_thnlls text,
  dik_nosttb text,
  dik_tglsttb date,
  dik_nmsek text,
  dik_kotadik text,
  dik_kepsek text,
  dik_glrdpn text,
  dik_glrblk text,
  dik_univ_id integer,
  dik_creaby text,
  dik_creadt date,
  dik_updtby text,
  dik_updtdt date
);
CREATE TABLE rwdiklat (
  lat_id serial PRIMARY KEY,
  lat_pnsnip text,
  lat_kodlat text,
  lat_lokasi text,
  lat_instansi text,
  lat_angkat text,
  lat_sttpp text,
  lat_jmljam numeric,
  lat_tmtlat date,
  lat_mulai date,
  lat_selesai date,
  lat_creaby text,
  lat_creadt date,
  lat_updtby text,
  lat_updtdt date
);
CREATE TABLE rwdiklattek (
  lat_id serial PRIMARY KEY,
  lat_nip text,
  lat_jns text,
  lat_namlat text,
  lat_lok text,
  lat_instansi text,
  lat_mulai date,
  lat_selesai date,
  lat_jam numeric,
  lat_sttp text,
  lat_tglsttp date,
  lat_creaby text,
  lat_creadt date,
  lat_updtby text,
  lat_updtdt date
);
CREATE TABLE rwdisiplin (
  hd_id serial PRIMARY KEY,
  hd_pnsnip text,
  hd_jnshuk text,
  hd_noskep text,
  hd_tgskep date,
  hd_tmthuk date,
  hd_pp text,
  hd_ket text,
  hd_creaby text,
  hd_creadt date,
  hd_updtby text,
  hd_updtdt date
);
CREATE TABLE rwharga (
  har_id integer PRIMARY KEY,
  har_pnsnip text,
  har_jnshar text,
  har_tahun text,
  har_instan text,
  har_nosk text,
  har_tglsk date,
  har_creaby text,
  har_creadt date
);
CREATE TABLE rwkerja (
  krj_id serial PRIMARY KEY,
  krj_nip text,
  krj_kdunker text,
  krj_nmunker text,
  krj_jnsjab text,
  krj_kdjab text,
  krj_namjab text,
  krj_tmt date,
  krj_sktugas text,
  krj_tglsk date,
  kjr_creaby text,
  krj_creadt date,
  krj_updtby text,
  krj_updtdt date
);
CREATE TABLE rwtgstam (
  tgs_id integer PRIMARY KEY,
  tgs_pnsnip text,
  tgs_jnsmts text,
  tgs_kdtgs text,
  tgs_nmtgs text,
  tgs_pejabat text,
  tgs_lok text,
  tgs_nosk text,
  tgs_tglsk date,
  tgs_tmttgs date,
  tgs_spmt text,
  tgs_tmtspmt date,
  tgs_tglspmt date,
  tgs_spp text,
  tgs_tglspp date,
  tgs_mtsd text,
  tgs_creaby text,
  tgs_creadt date,
  tgs_updtby text,
  tgs_updtdt date
);
CREATE TABLE rwberkala (
  idbrkl serial PRIMARY KEY,
  nip text,
  gol text,
  skbrkl text,
  tglbrkl date,
  tmtbrkl date,
  mkth integer,
  mkbl integer,
  pokokbrkl numeric,
  pejabat text,
  creaby text,
  creadt date,
  updtby text,
  updtdt date
);
CREATE TABLE ortu (
  par_id serial PRIMARY KEY,
  par_pnsnip text,
  par_nip text,
  par_nam text,
  par_sex text,
  par_tmplhr text,
  par_tgllhr date,
  par_pnddk text,
  par_pekerjaan text,
  par_ktp text,
  par_lok text,
  par_stat text
);
CREATE TABLE istri (
  si_id serial PRIMARY KEY,
  si_pnsnip text,
  si_nip text,
  si_namasi text,
  si_ktp text,
  si_posisi integer,
  si_aktnik text,
  si_tglnik date,
  si_karis text,
  si_iznnkk text,
  si_job text,
  si_iznrai text DEFAULT '',
  si_tglrai date,
  si_kablhr text,
  si_tgllhr date,
  si_pen text,
  si_creaby text,
  si_creadt date,
  si_updtby text,
  si_updtdt date
);
CREATE TABLE anak (
  ank_id serial PRIMARY KEY,
  ank_pnsnip text,
  ank_istri integer,
  ank_posisi text,
  ank_anknam text,
  ank_temlhr text,
  ank_tgllhr date,
  ank_status text,
  ank_tanggn text,
  ank_anksex text,
  ank_pnddk text,
  ank_job text,
  ank_anknip text,
  ank_pen text,
  ank_creaby text,
  ank_creadt date,
  ank_updtby text,
  ank_updtdt date
);
CREATE TABLE efiling (
  id serial PRIMARY KEY,
  pns_pnsnip text,
  idjendok text,
  nmfile text,
  refdok text,
  creaby text,
  creadt date
);
CREATE TABLE efile_auth_user (
  iduser text PRIMARY KEY,
  nama text
);
CREATE TABLE efile_log_file (
  id serial PRIMARY KEY,
  iduser text,
  pns_pnsnip text,
  idjendok text,
  creadt timestamp,
  tgfile date
);
-- service requests (usul) and their details
CREATE TABLE mts_stat (
  stat_id integer,
  stat_nam text
);
CREATE TABLE mts_refusul (
  refusul_id text PRIMARY KEY,
  refusul_name text,
  refusul_kel text,
  refusul_mulai date,
  refusul_sampai date
);
CREATE TABLE mts_refcuti (
  cuti_id text PRIMARY KEY,
  cuti_jenis text,
  cuti_no text
);
CREATE TABLE mts_usul (
  usul_id serial PRIMARY KEY,
  usul_nosk text,
  usul_tglsk date,
  usul_idjenis text,
  usul_stat integer,
  usul_jml integer,
  usul_unitor text,
  usul_idunitor text,
  usul_periode text,
  creaby text,
  creadt date,
  updtby text,
  updtdt date
);
CREATE TABLE mts_cuti (
  mcuti_id serial PRIMARY KEY,
  mcuti_sulct_id integer,
  mcuti_nip text,
  mcuti_nama text,
  mcuti_jab text,
  mcuti_unor text,
  mcuti_gol text,
  mcuti_jenis text,
  mcuti_tglawl date,
  mcuti_tglakh date,
  mcuti_jml integer,
  mcuti_thn text,
  mcuti_stat integer,
  mcuti_ket text,
  mcuti_alasan text,
  mcuti_nipal text,
  mcuti_namal text,
  mcuti_nosurat text,
  mcuti_tglsrt date,
  mcuti_noambil text,
  mcuti_tglambil date,
  mcuti_nipambil text,
  mcuti_creaby text,
  mcuti_creadt date,
  mcuti_updtby text,
  mcuti_updtdt date
);
CREATE TABLE mts_pensiun (
  pen_id serial PRIMARY KEY,
  pen_id_mts integer,
  pen_nip text,
  pen_nama text,
  pen_ttl text,
  pen_tgllhr date,
  pen_jabatan text,
  pen_gol text,
  pen_gapok text,
  pen_golmkth text,
  pen_golmkbl text,
  pen_penmkth text,
  pen_penmkbl text,
  pen_spnmkth text,
  pen_spnmkbl text,
  pen_pendikawal text,
  pen_alamatx text,
  pen_alamaty text,
  pen_unitor text,
  pen_atnip text,
  pen_atnam text,
  pen_atjab text,
  pen_stat integer,
  pen_tmtcp date,
  pen_bup text,
  pen_tmtpen date,
  pen_creaby text,
  pen_creadt date,
  pen_updtby text,
  pen_updtdt date
);
CREATE TABLE mts_kartu (
  kar_id serial PRIMARY KEY,
  kar_id_mts integer,
  kar_nip text,
  kar_nama text,
  kar_jns text,
  kar_tipe text,
  kar_jab text,
  kar_unor text,
  kar_gol text,
  kar_instansi text,
  kar_sa1 text,
  kar_sa2 text,
  kar_sa3 text,
  kar_sa4 text,
  kar_sa5 text,
  kar_sa6 text,
  kar_sa7 text,
  kar_sa8 text,
  kar_stat integer,
  kar_ket text,
  kar_nokar text,
  kar_tgl date,
  kar_nopros text,
  kar_tglpros date DEFAULT CURRENT_DATE,
  kar_noambil text,
  kar_tglambil date,
  kar_nipambil text,
  kar_creaby text,
  kar_creadt date,
  kar_updtby text,
  kar_updtdt date
);
CREATE TABLE mts_golreg (
  gol_id serial PRIMARY KEY,
  gol_usul_id integer,
  gol_stat integer
);
CREATE TABLE mts_fun (
  mtsfun_id serial PRIMARY KEY,
  mtsfun_usul_id integer,
  mtsfun_nip text,
  mtsfun_nama text,
  mtsfun_golru text,
  mtsfun_pendik text,
  mtsfun_jbfold text,
  mtsfun_unitold text,
  mtsfun_skfun text,
  mtsfun_unitnam text,
  mtsfun_unker text,
  mtsfun_kdjbfnew text,
  mtsfun_jbfnew text,
  mtsfun_tglnew date,
  mtsfun_stat integer,
  mtsfun_creaby text,
  mtsfun_creadt date,
  mtsfun_updtby text,
  mtsfun_updtdt date
);
CREATE TABLE mts_temb (
  temb_idinsduk text,
  temb_id2 text,
  temb_1 text,
  temb_2 text,
  temb_3 text,
  temb_4 text,
  temb_5 text,
  temb_6 text,
  temb_7 text
);
CREATE TABLE izinbelajar (
  izin_id serial PRIMARY KEY,
  izin_jns text,
  izin_nip text,
  izin_nam text,
  izin_surat text,
  izin_tglsurat date,
  izin_pngusul text,
  izin_hal text,
  izin_pnddk_id text,
  izin_univ_id integer,
  izin_no text,
  izin_noauto integer,
  izin_tgl date,
  izin_stat integer,
  izin_lulus text,
  izin_ket text,
  izin_jnsbea text,
  izin_pembea text,
  izin_beapemda text,
  izin_mulai date,
  izin_sampai date,
  izin_glr_no text,
  izin_glr_tgl date,
  izin_glr_dp text,
  izin_glr_bk text,
  izin_glr_jab text,
  izin_glr_ijno text,
  izin_glr_ijtgl date,
  izin_glr_stat text,
  izin_craeby text,
  izin_creadt date,
  izin_updtby text,
  izin_updtdt date
);
CREATE TABLE bap_tabel (
  bap_id serial PRIMARY KEY,
  bap_no text,
  bap_tgl date,
  bap_eselon text,
  bap_sk text,
  bap_tglsk date,
  bap_tmtjab date
);
CREATE TABLE bap_detil (
  jab_id serial PRIMARY KEY,
  jab_bap_id integer,
  jab_no text,
  jab_kdjab text,
  jab_nmjab text,
  jab_nipjabold text,
  jab_jabold text,
  jab_nipjabnew text,
  jab_namjabnew text,
  jab_jenis text,
  jab_pert text,
  jab_ket text
);
-- planning (sirepa)
CREATE TABLE dbsd (
  sd_idsd text PRIMARY KEY,
  sd_namsd text,
  sd_alamat text,
  sd_pon text,
  sd_email text,
  sd_jmlsis integer,
  sd_rbl integer,
  sd_updtby text,
  sd_updtdt date
);
CREATE TABLE dbsmp (
  smp_idsmp text PRIMARY KEY,
  smp_namsmp text,
  smp_alamat text,
  smp_pon text,
  smp_mail text,
  smp_sisa integer,
  smp_sisb integer,
  smp_sisc integer,
  smp_rbla integer,
  smp_rblb integer,
  smp_rblc integer,
  smp_updtby text,
  smp_updtdt date
);
CREATE TABLE kursd (
  sd_idmapel text PRIMARY KEY,
  sd_mapel text,
  sd_kur numeric
);
CREATE TABLE kursmp (
  smp_idmapel text PRIMARY KEY,
  smp_mapel text,
  smp_1 numeric,
  smp_2 numeric,
  smp_3 numeric
);
CREATE TABLE pak_guru (
  pak_golru text,
  pak_stat text,
  pak_spb text,
  pak_stt text
);
-- performance (skp)
CREATE TABLE skp_tabskp (
  tab_id serial PRIMARY KEY,
  tab_nip text,
  tab_nam text,
  tab_pkt text,
  tab_golru text,
  tab_jab text,
  tab_unor text,
  tab_pennip text,
  tab_pennam text,
  tab_penpkt text,
  tab_pengolru text,
  tab_penjab text,
  tab_penunor text,
  tab_atpennip text,
  tab_atpennam text,
  tab_atpenpkt text,
  tab_atpengolru text,
  tab_atpenjab text,
  tab_atpenunor text,
  tab_periodth integer,
  tab_period1 date,
  tab_period2 date,
  tab_periodenam text,
  tab_tgl date,
  tab_verif text,
  tab_nilskp numeric DEFAULT 0,
  tab_op numeric DEFAULT 0,
  tab_int numeric DEFAULT 0,
  tab_kom numeric DEFAULT 0,
  tam_dis numeric DEFAULT 0,
  tab_kjs numeric DEFAULT 0,
  tab_kep numeric DEFAULT 0,
  tab_jum numeric DEFAULT 0,
  tab_nrr numeric DEFAULT 0,
  tab_npk40 numeric DEFAULT 0,
  tab_npk numeric DEFAULT 0
);
CREATE TABLE skp_tabdetil (
  kon_idtabdetil serial PRIMARY KEY,
  kon_tab_id integer,
  kon_tab_nip text,
  kon_tab_nam text,
  kon_tab_pkt text,
  kon_tab_golru text,
  kon_tab_jab text,
  kon_tab_unor text,
  kon_tab_pennip text,
  kon_tab_pennam text,
  kon_tab_penpkt text,
  kon_tab_pengolru text,
  kon_tab_penjab text,
  kon_tab_penunor text,
  kon_tab_period1 date,
  kon_tab_period2 date,
  kon_tab_periodth integer,
  kon_tab_nilskp numeric DEFAULT 0
);
CREATE TABLE skp_kontrak (
  kon_idkon serial PRIMARY KEY,
  kon_tab_id integer,
  kon_kdtgs text,
  kon_nmtgs text,
  kon_par text,
  kon_kredit numeric,
  kon_kuanout numeric,
  kon_satuankuan text,
  kon_kualmut numeric,
  kon_waktu numeric,
  kon_satwaktu text,
  kon_bea numeric,
  kon_kegbln integer,
  kon_kuanout_ubah numeric DEFAULT 0,
  kon_waktu_ubah numeric DEFAULT 0,
  kon_bea_ubah numeric DEFAULT 0,
  kon_ubah text DEFAULT '0',
  kon_rkredit numeric DEFAULT 0,
  kon_rkuan numeric DEFAULT 0,
  kon_rkual numeric DEFAULT 0,
  kon_rwaktu numeric DEFAULT 0,
  kon_rbea numeric DEFAULT 0,
  kon_hitung numeric DEFAULT 0,
  kon_capaian numeric DEFAULT 0
);
CREATE TABLE skp_kondetil (
  det_idkondetil serial PRIMARY KEY,
  det_idkon integer,
  det_tab_id integer,
  det_tgl date,
  det_kegiatan text,
  det_kuanout numeric,
  det_kualmut numeric,
  det_ak numeric,
  det_bea numeric,
  det_dstout numeric,
  det_dstmut numeric,
  det_dstak numeric,
  det_dstbea numeric,
  det_tglok date,
  det_updtdt date
);
CREATE SEQUENCE skp_tugas_kd;
CREATE TABLE skp_tugas (
  tgs_kdtgs text PRIMARY KEY DEFAULT nextval('skp_tugas_kd')::text,
  tgs_nmtugas text,
  tgs_detil text
);
CREATE TABLE skp_reltgs (
  rel_tgs text,
  rel_jab text,
  rel_jnsjab text
);
CREATE TABLE skp_prilaku (
  pri_id serial PRIMARY KEY,
  pri_tab_id integer,
  pri_krit_id text,
  pri_krit_aspek text,
  pri_krit_angka numeric,
  pri_krit_sebutan text,
  pri_krit_urai text
);
CREATE TABLE skp_tgstam (
  tgstam_id serial PRIMARY KEY,
  tgstam_tab_id integer,
  tgstam_jenis text,
  tgstam_nam text,
  tgstam_tgl date,
  tgstam_ver integer,
  tgstam_tglver date
);
CREATE TABLE skp_refkrit (
  krit_id text PRIMARY KEY,
  krit_urai text
);
-- queue board
CREATE TABLE layanan_kel (
  laykel_id text PRIMARY KEY,
  laykel_nam text
);
CREATE TABLE layanan_detil (
  laydet_id text PRIMARY KEY,
  laydet_laykel_id text,
  laydet_nam text
);
CREATE TABLE layanan_lay (
  laylay_id serial PRIMARY KEY,
  laylay_no text,
  laylay_laydet_id text,
  laylay_date timestamp,
  laylay_menit integer
);
CREATE TABLE layanan_papan (
  l1 text,
  l2 text,
  l3 text,
  l4 text,
  l5 text,
  l6 text,
  l7 text,
  l8 text
);
-- functions
CREATE FUNCTION fullname(text, text, text) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT concat_ws(', ', nullif(concat_ws(' ', nullif(trim($1), ''), nullif(trim($2), '')), ''), nullif(trim($3), ''))
$$;
CREATE FUNCTION ifnull(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce($1, $2) $$;
CREATE FUNCTION unor_detil(text) RETURNS text LANGUAGE sql STABLE AS $$
  SELECT coalesce((SELECT nmunker FROM refunkerdetil WHERE kdunker = $1), '')
$$;
CREATE FUNCTION jab_id(text, text) RETURNS text LANGUAGE sql STABLE AS $$
  SELECT CASE $2 WHEN '1' THEN pns_jabstr WHEN '2' THEN pns_jabfun ELSE pns_jabfum END FROM dbpns WHERE pns_pnsnip = $1
$$;
CREATE FUNCTION jabatan(text, text, text, text) RETURNS text LANGUAGE sql STABLE AS $$
  SELECT CASE $1 WHEN '1' THEN (SELECT nmjab FROM refjabstr WHERE kdjabstr = $2)
                 WHEN '2' THEN (SELECT jbf_namjab FROM jabfun WHERE jbf_kodjab = $3)
                 ELSE (SELECT nmjab FROM refjabfum WHERE kdjabfum = $4) END
$$;
CREATE FUNCTION latpim_jns(text) RETURNS text LANGUAGE sql STABLE AS $$ SELECT lat_nm FROM refdiklatstr WHERE lat_id = $1 $$;
CREATE FUNCTION tugas_tam(text) RETURNS text LANGUAGE sql STABLE AS $$ SELECT tam_namtam FROM tgstam WHERE tam_kdtam = $1 $$;
-- frm32_Fasilitasi writes the next rwharga id itself (the largest + 1); the other inserts take the same from the default
CREATE FUNCTION rwharga_id_berikut() RETURNS integer LANGUAGE sql VOLATILE AS $$ SELECT coalesce(max(har_id), 0) + 1 FROM rwharga $$;
ALTER TABLE rwharga ALTER COLUMN har_id SET DEFAULT rwharga_id_berikut();
CREATE FUNCTION bobot_dik(text) RETURNS numeric LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN $1 = '50' THEN 25 WHEN $1 = '45' THEN 20 WHEN $1 IN ('40', '35') THEN 15 WHEN $1 = '30' THEN 10
              WHEN $1 IN ('25', '20') THEN 5 ELSE 1 END::numeric
$$;
CREATE FUNCTION bobot_latpim(text, text, text) RETURNS numeric LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE WHEN $1 = '1' AND coalesce($3, '') <> '' AND $3 <= coalesce($2, '') THEN 15 ELSE 0 END::numeric
$$;
CREATE FUNCTION bobot_latfun(text) RETURNS numeric LANGUAGE sql IMMUTABLE AS $$ SELECT CASE WHEN $1 = '2' THEN 15 ELSE 0 END::numeric $$;
CREATE FUNCTION bobot_lattek(text, text, integer) RETURNS numeric LANGUAGE sql STABLE AS $$
  SELECT CASE WHEN coalesce(sum(lat_jam), 0) >= 20 THEN 5 ELSE 0 END::numeric FROM rwdiklattek
  WHERE lat_nip = $2 AND lat_jns IN ('Teknis', 'Bintek', 'Fungsional', 'Uji Kompetensi') AND extract(year FROM lat_tglsttp) = $3
$$;
CREATE FUNCTION bobot_latsem(text, text, integer) RETURNS numeric LANGUAGE sql STABLE AS $$
  SELECT CASE WHEN count(*) > 0 THEN 5 ELSE 0 END::numeric FROM rwdiklattek
  WHERE lat_nip = $2 AND lat_jns IN ('Seminar', 'Workshop') AND extract(year FROM lat_tglsttp) = $3
$$;
CREATE FUNCTION bobot_skp(text, integer) RETURNS numeric LANGUAGE sql STABLE AS $$
  SELECT CASE WHEN n IS NULL OR n <= 0 THEN 0 WHEN n >= 91 THEN 30 WHEN n >= 76 THEN 25 WHEN n >= 61 THEN 20 WHEN n >= 51 THEN 15 ELSE 10 END::numeric
  FROM (SELECT max(tab_npk) AS n FROM skp_tabskp WHERE tab_nip = $1 AND tab_periodth = $2) s
$$;
CREATE FUNCTION bobot_dis(text, integer, integer) RETURNS numeric LANGUAGE sql STABLE AS $$
  SELECT CASE WHEN h IS NULL THEN 5 WHEN h <= 3 THEN 3 WHEN h <= 6 THEN 1 ELSE 0 END::numeric
  FROM (SELECT max(hd_jnshuk::integer) AS h FROM rwdisiplin WHERE hd_pnsnip = $1 AND extract(year FROM hd_tmthuk) BETWEEN $2 AND $3) s
$$;
-- views
CREATE VIEW dukpns AS
  SELECT d.*, d.pns_namjab AS jab, CASE WHEN d.pns_jnsjab = '1' THEN d.pns_tmtstr ELSE d.pns_tmtfun END AS tmt_jab,
         g.nm_gol, g.nm_pkt, u.kdinsduk, u.nminsduk, k.lhr_namkab, p.nm_penddk
  FROM dbpns d LEFT JOIN golru g ON g.kd_gol = d.pns_golru LEFT JOIN refunkerdetil u ON u.kdunker = d.pns_unitor
       LEFT JOIN kablahir k ON k.lhr_kodkab = d.pns_temlhr LEFT JOIN penddk p ON p.kd_penddk = d.pns_penddk
  WHERE substring(d.pns_kedhuk FROM 1 FOR 1) = '0';
CREATE VIEW skp_tabel AS SELECT * FROM skp_tabskp;
CREATE VIEW mts_pen AS SELECT *, pen_nip AS kar_nip FROM mts_pensiun;
CREATE VIEW formasi_rekap AS
  SELECT f.id, f.kdjab, f.jnsjab, f.unitor, f.nmjab, f.formasi, f.class, u.nminsduk,
         (SELECT count(*) FROM dbpns WHERE pns_unitor = f.unitor AND pns_kedhuk = '01'
            AND CASE f.jnsjab WHEN '1' THEN pns_jabstr WHEN '2' THEN pns_jabfun WHEN '4' THEN pns_tgstam WHEN '5' THEN pns_tgsgrds ELSE pns_jabfum END = f.kdjab)::integer AS bez
  FROM refformasi f LEFT JOIN refunkerdetil u ON u.kdunker = f.unitor;
CREATE VIEW rekap_jab_opd AS SELECT DISTINCT kdinsduk AS unor, nminsduk AS nmunker FROM refunkerdetil;
CREATE VIEW rekap_gol_opd AS
  SELECT u.kdinsduk AS unor, u.nminsduk AS nmunker,
         count(*) FILTER (WHERE d.pns_golru LIKE '1%') AS gol1, count(*) FILTER (WHERE d.pns_golru LIKE '2%') AS gol2,
         count(*) FILTER (WHERE d.pns_golru LIKE '3%') AS gol3, count(*) FILTER (WHERE d.pns_golru LIKE '4%') AS gol4, count(*) AS total
  FROM dbpns d JOIN refunkerdetil u ON u.kdunker = d.pns_unitor WHERE substring(d.pns_kedhuk FROM 1 FOR 1) = '0' GROUP BY 1, 2;
CREATE VIEW rekap_penddk_opd AS
  SELECT u.kdinsduk AS unor, u.nminsduk AS nmunker,
         count(*) FILTER (WHERE d.pns_tktdik = '05') AS sd, count(*) FILTER (WHERE d.pns_tktdik IN ('10', '12')) AS smp,
         count(*) FILTER (WHERE d.pns_tktdik IN ('15', '17', '18')) AS sma, count(*) FILTER (WHERE d.pns_tktdik = '20') AS d1,
         count(*) FILTER (WHERE d.pns_tktdik = '25') AS d2, count(*) FILTER (WHERE d.pns_tktdik = '30') AS d3,
         count(*) FILTER (WHERE d.pns_tktdik = '35') AS d4, count(*) FILTER (WHERE d.pns_tktdik = '40') AS s1,
         count(*) FILTER (WHERE d.pns_tktdik = '45') AS s2, count(*) FILTER (WHERE d.pns_tktdik = '50') AS s3, count(*) AS total
  FROM dbpns d JOIN refunkerdetil u ON u.kdunker = d.pns_unitor WHERE substring(d.pns_kedhuk FROM 1 FOR 1) = '0' GROUP BY 1, 2;

-- reference rows
INSERT INTO golru VALUES ('11','I/a','Juru Muda'),('12','I/b','Juru Muda Tingkat I'),('13','I/c','Juru'),('14','I/d','Juru Tingkat I'),
 ('21','II/a','Pengatur Muda'),('22','II/b','Pengatur Muda Tingkat I'),('23','II/c','Pengatur'),('24','II/d','Pengatur Tingkat I'),
 ('31','III/a','Penata Muda'),('32','III/b','Penata Muda Tingkat I'),('33','III/c','Penata'),('34','III/d','Penata Tingkat I'),
 ('41','IV/a','Pembina'),('42','IV/b','Pembina Tingkat I'),('43','IV/c','Pembina Utama Muda'),('44','IV/d','Pembina Utama Madya'),('45','IV/e','Pembina Utama');
INSERT INTO eselon (ech_echcod, ech_echnam, ech_jab, ech_tunjab) VALUES ('11','I.a','Jabatan Pimpinan Tinggi Madya',5500000),('12','I.b','Jabatan Pimpinan Tinggi Madya',4375000),
 ('21','II.a','Jabatan Pimpinan Tinggi Pratama',3250000),('22','II.b','Jabatan Pimpinan Tinggi Pratama',2025000),('31','III.a','Jabatan Administrator',1260000),('32','III.b','Jabatan Administrator',980000),
 ('41','IV.a','Jabatan Pengawas',540000),('42','IV.b','Jabatan Pengawas',490000),('51','V.a','Jabatan Pengawas',360000),('88','JFT','Jabatan Fungsional',NULL),('99','JFU','Jabatan Pelaksana',NULL);
INSERT INTO kedhuk VALUES ('01','Aktif'),('02','CLTN'),('03','Tugas Belajar'),('04','Pemberhentian Sementara'),('05','Penerima Uang Tunggu'),
 ('06','Wajib Militer'),('07','Pejabat Negara'),('08','Kepala Desa'),('09','Proses Banding'),('10','Masa Persiapan Pensiun'),
 ('11','Pensiun'),('12','Meninggal Dunia'),('13','Pindah Instansi'),('14','Diberhentikan'),('15','Mengundurkan Diri');
INSERT INTO agama VALUES ('1','Islam'),('2','Kristen'),('3','Katolik'),('4','Hindu'),('5','Buddha'),('6','Konghucu');
INSERT INTO tingkatdik VALUES ('01','SD'),('02','SMP'),('03','SMA'),('04','D-I'),('05','D-II'),('06','D-III'),('07','D-IV'),('08','S.1'),('09','S.2'),('10','S.3');
INSERT INTO tingkatdik VALUES ('12','SLTP Kejuruan'),('15','SLTA'),('17','SLTA Kejuruan'),('18','SLTA Keguruan'),
 ('20','Diploma I'),('25','Diploma II'),('30','Diploma III'),('35','Diploma IV'),('40','S-1'),('45','S-2'),('50','S-3');
INSERT INTO penddk (kd_penddk, nm_penddk, kd_tktdik) VALUES ('0500','SD','01'),('1000','SLTP','02'),('1500','SLTA','15'),('2000','D-I','20'),('2500','D-II','25'),
 ('3000','D-III','30'),('3500','D-IV','35'),('4000','S-1','40'),('4500','S-2','45'),('5000','S-3','50');
INSERT INTO kablahir VALUES ('0001','LANRIVIK');
INSERT INTO pnddk_rumpun VALUES ('01','Pendidikan'),('02','Kesehatan'),('03','Teknik'),('04','Ekonomi'),('05','Hukum'),('06','Sosial dan Politik'),
 ('07','Pertanian'),('08','MIPA'),('09','Bahasa dan Sastra'),('10','Agama'),('11','Umum');
INSERT INTO univ_kel VALUES ('1','Sekolah'),('2','Perguruan Tinggi');
INSERT INTO refdiklatstr VALUES ('1','Diklat Pim Tk. I'),('2','Diklat Pim Tk. II'),('3','Diklat Pim Tk. III'),('4','Diklat Pim Tk. IV');
INSERT INTO refunkerdetil (kdunker, nmunker, nm2, nm3, kdinsduk, nminsduk) VALUES
 ('504','Badan Kepegawaian Daerah','','','504','Badan Kepegawaian Daerah'),
 ('50401','Sekretariat','Badan Kepegawaian Daerah','','504','Badan Kepegawaian Daerah'),
 ('401','Dinas Pendidikan','','','401','Dinas Pendidikan');
-- the structural-position map (frm45_Petajab) opens only with one position at least
INSERT INTO refjabstr (kdjabstr, nmjab, kdesl, unitor) VALUES ('50400','Kepala Badan Kepegawaian Daerah','22','504');
INSERT INTO refjnskp VALUES ('01','Pengangkatan CPNS'),('02','Reguler'),('03','Pilihan (Jabatan Struktural)'),('04','Pilihan (Jabatan Fungsional)'),('05','Penyesuaian Ijazah');
INSERT INTO jhukum VALUES ('1','Teguran Lisan','Ringan'),('2','Teguran Tertulis','Ringan'),('3','Pernyataan Tidak Puas Secara Tertulis','Ringan'),
 ('4','Pemotongan Tunjangan Kinerja 25% selama 6 Bulan','Sedang'),('5','Pemotongan Tunjangan Kinerja 25% selama 9 Bulan','Sedang'),
 ('6','Pemotongan Tunjangan Kinerja 25% selama 12 Bulan','Sedang'),('7','Penurunan Jabatan Setingkat Lebih Rendah selama 12 Bulan','Berat'),
 ('8','Pembebasan dari Jabatan menjadi Jabatan Pelaksana selama 12 Bulan','Berat'),('9','Pemberhentian dengan Hormat Tidak atas Permintaan Sendiri','Berat');
INSERT INTO phargaan VALUES ('201','Satyalancana Karya Satya X Tahun'),('202','Satyalancana Karya Satya XX Tahun'),('203','Satyalancana Karya Satya XXX Tahun');
-- basic salary by grade and years of service, every year from 2019 to 2040 (frm25_KP opens only with this year's rows)
INSERT INTO tabelgaji (gol, mk, pns, cpns, tahun)
  SELECT g.kd_gol, m, p, round(p * 0.8), y::text
  FROM golru g, generate_series(0, 33) m, generate_series(2019, 2040) y,
       LATERAL (SELECT round((CASE substring(g.kd_gol FROM 1 FOR 1) WHEN '1' THEN 1560800 WHEN '2' THEN 2022200 WHEN '3' THEN 2579400 ELSE 3044300 END)
                             * (1 + 0.04 * (substring(g.kd_gol FROM 2 FOR 1)::integer - 1)) * (1 + 0.015 * m), -2) AS p) b;
INSERT INTO anak_stat VALUES ('1','Anak Kandung'),('2','Anak Tiri'),('3','Anak Angkat');
INSERT INTO tgsguru (guru_idtgs, guru_nmtgs, guru_flag) VALUES ('201','Guru Kelas','1'),('203','Guru Pendidikan Agama','1'),('204','Guru PJOK','1'),('313','Guru BP/BK','1');
INSERT INTO tgstam (tam_kdtam, tam_namtam) VALUES ('0101','Koordinator Wilayah'),('0102','Kepala SD Kecamatan'),('0103','Kepala SMP'),('010601','Kepala TK'),
 ('02','Kepala Sanggar Kegiatan Belajar'),('03','Kepala Puskesmas');
INSERT INTO mts_stat VALUES (1,'Proses Usul'),(2,'Terkirim BKD'),(3,'Proses BKN/Kemendagri/Asmanan'),(4,'Tidak Memenuhi Syarat'),(5,'Selesai'),(6,'Sudah diambil');
INSERT INTO mts_refcuti (cuti_id, cuti_jenis) VALUES ('1','Cuti Tahunan'),('2','Cuti Besar'),('3','Cuti Sakit'),('4','Cuti Melahirkan'),
 ('5','Cuti Karena Alasan Penting'),('6','Cuti di Luar Tanggungan Negara');
INSERT INTO mts_refusul VALUES ('071','Usul Cuti','2','2000-01-01','2099-12-31'),('072','Usul Karis','3','2000-01-01','2099-12-31'),
 ('073','Usul Karsu','3','2000-01-01','2099-12-31'),('074','Usul Karpeg','3','2000-01-01','2099-12-31'),('075','Usul Taspen','3','2000-01-01','2099-12-31'),
 ('076','Usul Satyalancana','3','2000-01-01','2099-12-31'),('08','Usul Kenaikan Pangkat','0','2000-01-01','2099-12-31'),
 ('0811','KP Reguler','4','2000-01-01','2099-12-31'),('0812','KP Pilihan (Jabatan Struktural)','4','2000-01-01','2099-12-31'),
 ('0813','KP Pilihan (Penyesuaian Ijazah)','4','2000-01-01','2099-12-31'),('0821','KP Pilihan (Jabatan Fungsional)','4','2000-01-01','2099-12-31'),
 ('0901','Pensiun Batas Usia','5','2000-01-01','2099-12-31'),('0902','Pensiun Janda/Duda','5','2000-01-01','2099-12-31'),
 ('0903','Pensiun Atas Permintaan Sendiri','5','2000-01-01','2099-12-31'),('0904','Pensiun Uzur','5','2000-01-01','2099-12-31');
INSERT INTO skp_refkrit VALUES
 ('11','Orientasi Pelayanan Sangat Baik'),('12','Orientasi Pelayanan Baik'),('13','Orientasi Pelayanan Cukup'),('14','Orientasi Pelayanan Kurang'),('15','Orientasi Pelayanan Buruk'),
 ('21','Integritas Sangat Baik'),('22','Integritas Baik'),('23','Integritas Cukup'),('24','Integritas Kurang'),('25','Integritas Buruk'),
 ('31','Komitmen Sangat Baik'),('32','Komitmen Baik'),('33','Komitmen Cukup'),('34','Komitmen Kurang'),('35','Komitmen Buruk'),
 ('41','Disiplin Sangat Baik'),('42','Disiplin Baik'),('43','Disiplin Cukup'),('44','Disiplin Kurang'),('45','Disiplin Buruk'),
 ('51','Kerja Sama Sangat Baik'),('52','Kerja Sama Baik'),('53','Kerja Sama Cukup'),('54','Kerja Sama Kurang'),('55','Kerja Sama Buruk'),
 ('61','Kepemimpinan Sangat Baik'),('62','Kepemimpinan Baik'),('63','Kepemimpinan Cukup'),('64','Kepemimpinan Kurang'),('65','Kepemimpinan Buruk');
INSERT INTO menu VALUES
 ('010101','Admin: semua unit kerja'),('010301','Editor Data Utama - Tambah'),('010302','Editor Data Utama - Ubah'),('010303','Editor Data Utama - Nonaktifkan'),
 ('010401','Editor Riwayat Pangkat - Tambah'),('010402','Editor Riwayat Pangkat - Ubah'),('010403','Editor Riwayat Pangkat - Hapus'),('010501','Editor Riwayat Jabatan - Tambah'),
 ('010502','Editor Riwayat Jabatan - Ubah'),('010503','Editor Riwayat Jabatan - Hapus'),('010601','Editor KGB - Tambah'),('010602','Editor KGB - Ubah'),
 ('010603','Editor KGB - Hapus'),('010701','Editor Tugas Tambahan - Tambah'),('010702','Editor Tugas Tambahan - Ubah'),('010703','Editor Tugas Tambahan - Hapus'),
 ('010801','Editor Riwayat Kerja - Tambah'),('010802','Editor Riwayat Kerja - Ubah'),('010803','Editor Riwayat Kerja - Hapus'),('010901','Editor Diklat Teknis - Tambah'),
 ('010902','Editor Diklat Teknis - Ubah/Hapus'),('011001','Editor Riwayat Pendidikan - Tambah'),('011002','Editor Riwayat Pendidikan - Ubah'),('011003','Editor Riwayat Pendidikan - Hapus'),
 ('0112','Hukuman Disiplin'),('011201','Hukuman Disiplin - Tambah'),('011202','Hukuman Disiplin - Ubah'),('011203','Hukuman Disiplin - Hapus'),
 ('0119','Indeks Profesionalitas ASN'),('011901','Indeks Profesionalitas ASN - Semua Pegawai'),('0203','Cuti Pegawai'),('020301','Proses Cuti'),
 ('0205','Proses SPT'),('0207','Kenaikan Pangkat'),('020701','Kenaikan Pangkat - BKD'),('0208','Usul Pensiun'),
 ('020801','Usul Pensiun - BKD'),('0209','Penghargaan'),('020901','Penghargaan - BKD'),('0210','Fasilitasi'),
 ('021001','Proses Fasilitasi'),('0211','Jabatan Fungsional'),('030101','Izin Belajar'),('030102','Tugas Belajar'),
 ('030103','Izin Penggunaan Gelar'),('030201','Analisis Pendidikan'),('030202','Analisis Diklat'),('030203','Analisis Diklat Struktural'),
 ('0304','Universitas'),('04','SIREPA'),('0401','Setting Formasi'),('0402','Profil Sekolah'),
 ('0403','Kurikulum'),('0404','Tugas Guru'),('0405','Formasi Guru'),('05','Papan Antrian'),
 ('0701','Penilaian SKP'),('0901','Daftar Pegawai'),('0903','Penjagaan Pensiun'),('0905','Rekap Jabatan Struktural'),
 ('0906','Rekap Jabatan Fungsional'),('0907','Rekap Tugas Tambahan'),('1001','Otoritas'),('1002','Presensi'),
 ('1003','Editor'),('1004','Evaluasi'),('1005','Peta Jabatan'),('12','Tenaga Non ASN'),
 ('88','Editor Agen');
